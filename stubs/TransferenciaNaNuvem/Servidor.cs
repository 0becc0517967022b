// Stand-in for the outside student-transfer web service (SOAP 1.1, ASMX style), which can't be had
// here. It serves GetListOfStudentFileNamesToCallingSchool on 127.0.0.1: the files waiting for a
// school are the files of the folder <root>/<school code>.
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml.Linq;

namespace TransferenciaNaNuvemStandIn
{
    public class Servidor : IDisposable
    {
        private static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        private static readonly XNamespace Tempuri = "http://tempuri.org/";
        private readonly HttpListener listener = new HttpListener();
        private readonly string root;

        /// <summary>Serves on http://127.0.0.1:&lt;port&gt;/TransferirAlunos/webservice.asmx the files under <paramref name="root"/>.</summary>
        public Servidor(int port, string root)
        {
            this.root = root;
            Url = "http://127.0.0.1:" + port + "/TransferirAlunos/webservice.asmx";
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/TransferirAlunos/");
            listener.Start();
            new Thread(Servir) { IsBackground = true }.Start();
        }

        public string Url { get; private set; }

        private void Servir()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                try { Responder(ctx); }
                catch (Exception ex) { Escrever(ctx, 500, Falha(ex.Message)); }
            }
        }

        private void Responder(HttpListenerContext ctx)
        {
            XDocument pedido;
            using (var reader = new StreamReader(ctx.Request.InputStream, Encoding.UTF8))
                pedido = XDocument.Parse(reader.ReadToEnd());
            var operacao = pedido.Root.Element(Soap + "Body").Elements().First();
            if (operacao.Name != Tempuri + "GetListOfStudentFileNamesToCallingSchool")
            {
                Escrever(ctx, 500, Falha("Operação desconhecida: " + operacao.Name.LocalName));
                return;
            }
            var codigo = (string)operacao.Element(Tempuri + "codigoEscola") ?? "";
            var pasta = Path.Combine(root, codigo);
            var ficheiros = codigo.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 && codigo != "" && Directory.Exists(pasta)
                ? Directory.GetFiles(pasta).Select(Path.GetFileName).OrderBy(f => f).ToArray()
                : new string[0];
            var resposta = new XElement(Tempuri + "GetListOfStudentFileNamesToCallingSchoolResponse",
                new XElement(Tempuri + "GetListOfStudentFileNamesToCallingSchoolResult",
                    ficheiros.Select(f => new XElement(Tempuri + "string", f))));
            Escrever(ctx, 200, resposta);
        }

        private static XElement Falha(string mensagem)
        {
            return new XElement(Soap + "Fault", new XElement("faultcode", "soap:Server"), new XElement("faultstring", mensagem));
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

        public void Dispose()
        {
            listener.Close();
        }

        /// <summary>TransferenciaNaNuvemStandIn &lt;port&gt; &lt;folder&gt;: serves until Enter is pressed.</summary>
        public static void Main(string[] args)
        {
            using (var s = new Servidor(int.Parse(args[0]), args[1]))
            {
                Console.WriteLine(s.Url);
                Console.ReadLine();
            }
        }
    }
}
