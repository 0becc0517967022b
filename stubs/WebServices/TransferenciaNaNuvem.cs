// Stand-in for the outside student-transfer web service: GetListOfStudentFileNamesToCallingSchool
// lists the files waiting for a school, which are the files of the folder <root>/<school code>.
using System.IO;
using System.Linq;
using System.Xml.Linq;

namespace WebServicesStandIn
{
    public class TransferenciaNaNuvem : SoapServidor
    {
        private readonly string root;

        public TransferenciaNaNuvem(int port, string root) : base(port, "TransferirAlunos/webservice.asmx")
        {
            this.root = root;
        }

        protected override XElement Responder(XElement operacao)
        {
            if (operacao.Name != Tempuri + "GetListOfStudentFileNamesToCallingSchool") throw Desconhecida(operacao);
            var codigo = (string)operacao.Element(Tempuri + "codigoEscola") ?? "";
            var pasta = Path.Combine(root, codigo);
            var ficheiros = codigo != "" && codigo.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 && Directory.Exists(pasta)
                ? Directory.GetFiles(pasta).Select(Path.GetFileName).OrderBy(f => f).ToArray()
                : new string[0];
            return new XElement(Tempuri + "GetListOfStudentFileNamesToCallingSchoolResponse",
                new XElement(Tempuri + "GetListOfStudentFileNamesToCallingSchoolResult", ficheiros.Select(f => new XElement(Tempuri + "string", f))));
        }
    }
}
