// Stand-in plumbing for the outside SOAP 1.1 web services the tasks call, which can't be had
// here: an HTTP listener on 127.0.0.1 that hands each request's operation element to the
// service and sends back its answer (or a SOAP fault).
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml.Linq;

namespace WebServicesStandIn
{
    public abstract class SoapServidor : IDisposable
    {
        protected static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        protected static readonly XNamespace Tempuri = "http://tempuri.org/";
        private readonly HttpListener listener = new HttpListener();

        /// <summary>Serves on http://127.0.0.1:&lt;port&gt;/&lt;path&gt;.</summary>
        protected SoapServidor(int port, string path)
        {
            Url = "http://127.0.0.1:" + port + "/" + path;
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/" + path.Substring(0, path.LastIndexOf('/') + 1));
            listener.Start();
            new Thread(Servir) { IsBackground = true }.Start();
        }

        public string Url { get; private set; }

        /// <summary>The response element for the operation element of a request.</summary>
        protected abstract XElement Responder(XElement operacao);

        private void Servir()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                try
                {
                    using (var reader = new StreamReader(ctx.Request.InputStream, Encoding.UTF8))
                        Escrever(ctx, 200, Responder(XDocument.Parse(reader.ReadToEnd()).Root.Element(Soap + "Body").Elements().First()));
                }
                catch (Exception ex)
                {
                    Escrever(ctx, 500, new XElement(Soap + "Fault", new XElement("faultcode", "soap:Server"), new XElement("faultstring", ex.Message)));
                }
            }
        }

        private static void Escrever(HttpListenerContext ctx, int status, XElement corpo)
        {
            var envelope = new XDocument(new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", Soap), new XElement(Soap + "Body", corpo)));
            var bytes = Encoding.UTF8.GetBytes(envelope.ToString(SaveOptions.DisableFormatting));
            ctx.Response.StatusCode = status;
            ctx.Response.ContentType = "text/xml; charset=utf-8";
            ctx.Response.ContentLength64 = bytes.Length;
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
            ctx.Response.Close();
        }

        protected static InvalidOperationException Desconhecida(XElement operacao)
        {
            return new InvalidOperationException("Operação desconhecida: " + operacao.Name.LocalName);
        }

        public void Dispose()
        {
            listener.Close();
        }

        /// <summary>WebServicesStandIn transferencias|sige3 &lt;port&gt; &lt;folder&gt;: serves until Enter is pressed.</summary>
        public static void Main(string[] args)
        {
            var port = int.Parse(args[1]);
            using (SoapServidor s = args[0] == "sige3" ? (SoapServidor)new Sige3(port, args[2]) : new TransferenciaNaNuvem(port, args[2]))
            {
                Console.WriteLine(s.Url);
                Console.ReadLine();
            }
        }
    }
}
