using System;
using System.Configuration;
using System.Linq;
using System.Net.Configuration;
using System.Net.Mail;

/// <summary>
/// Sends the suite's notices by e-mail through System.Net.Mail. The SMTP server or pickup
/// directory and the sender come from the config file's system.net/mailSettings; each recipient
/// in EMAILS has its address in appSettings "Email.&lt;name&gt;", and "Email.Default" holds the
/// address used when no recipient is named. Callers reach it as Email and Global.Email.
/// </summary>
public static class Email
{
    public enum EMAILS
    {
        CyleRo,
        MisaRix,
        RalmeNix,
        RenneRix,
        SoniaFigueirinhas
    }

    /// <summary>Sends an HTML message to the recipients named, or to the default address when none is.</summary>
    public static void Send(string subject, string body, params EMAILS[] to)
    {
        var addresses = (to == null || to.Length == 0)
            ? new[] { Setting("Email.Default") }
            : to.Select(r => Setting("Email." + r)).ToArray();
        using (var message = new MailMessage())
        using (var client = new SmtpClient())
        {
            var smtp = ConfigurationManager.GetSection("system.net/mailSettings/smtp") as SmtpSection;
            if (message.From == null && smtp != null && !string.IsNullOrEmpty(smtp.From)) message.From = new MailAddress(smtp.From);
            // Mono's SmtpClient reads the host but not the delivery method from the config file.
            if (smtp != null && smtp.DeliveryMethod == SmtpDeliveryMethod.SpecifiedPickupDirectory)
            {
                client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory;
                client.PickupDirectoryLocation = smtp.SpecifiedPickupDirectory.PickupDirectoryLocation;
            }
            foreach (var a in addresses) message.To.Add(a);
            message.Subject = subject;
            message.Body = body;
            message.IsBodyHtml = true;
            client.Send(message);
        }
    }

    private static string Setting(string key)
    {
        var value = ConfigurationManager.AppSettings[key];
        if (string.IsNullOrWhiteSpace(value)) throw new ConfigurationErrorsException("No e-mail address in appSettings " + key);
        return value;
    }
}
