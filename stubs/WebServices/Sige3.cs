// Stand-in for the outside SIGE3 web service (stock of the school's products): VerificaLigacao
// answers with the service's version, and GetSaidasProduto lists a product's stock outputs between
// two dates, read from <root>/saidas.csv (lines "product id;yyyy-MM-dd;quantity;document").
using System;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Xml;
using System.Xml.Linq;

namespace WebServicesStandIn
{
    public class Sige3 : SoapServidor
    {
        public const string Versao = "SIGE3 3.7";
        private readonly string root;

        public Sige3(int port, string root) : base(port, "SIGE3/webservice.asmx")
        {
            this.root = root;
        }

        protected override XElement Responder(XElement operacao)
        {
            if (operacao.Name == Tempuri + "VerificaLigacao")
                return new XElement(Tempuri + "VerificaLigacaoResponse", new XElement(Tempuri + "VerificaLigacaoResult", Versao));
            if (operacao.Name != Tempuri + "GetSaidasProduto") throw Desconhecida(operacao);

            var produto = (int)operacao.Element(Tempuri + "idProduto");
            var inicio = XmlConvert.ToDateTime((string)operacao.Element(Tempuri + "dataInicio"), XmlDateTimeSerializationMode.Unspecified).Date;
            var fim = XmlConvert.ToDateTime((string)operacao.Element(Tempuri + "dataFim"), XmlDateTimeSerializationMode.Unspecified).Date;
            var ficheiro = Path.Combine(root, "saidas.csv");
            var saidas = (File.Exists(ficheiro) ? File.ReadAllLines(ficheiro) : new string[0])
                .Where(l => l.Trim() != "")
                .Select(l => l.Split(';'))
                .Select(c => new { Produto = int.Parse(c[0]), Data = DateTime.ParseExact(c[1], "yyyy-MM-dd", CultureInfo.InvariantCulture), Quantidade = decimal.Parse(c[2], CultureInfo.InvariantCulture), Documento = c[3] })
                .Where(s => s.Produto == produto && s.Data >= inicio && s.Data <= fim)
                .OrderBy(s => s.Data);
            return new XElement(Tempuri + "GetSaidasProdutoResponse",
                new XElement(Tempuri + "GetSaidasProdutoResult", saidas.Select(s => new XElement(Tempuri + "SaidaProduto",
                    new XElement(Tempuri + "Data", XmlConvert.ToString(s.Data, XmlDateTimeSerializationMode.Unspecified)),
                    new XElement(Tempuri + "Documento", s.Documento),
                    new XElement(Tempuri + "Quantidade", XmlConvert.ToString(s.Quantidade))))));
        }
    }
}
