using System;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.GLOBAL_.Mensagens
{
    /// <summary>The sender written on a message: a user name and the IP it came from.</summary>
    public class UtilizadorLOG
    {
        public string IP { get; set; }
        public string Nome { get; set; }
    }

    /// <summary>The application's internal messages (D_Mensagem of the Ident database).</summary>
    public class MensagensService
    {
        public static UtilizadorLOG CriaUtilizadorLOG(string ip, string nome)
        {
            return new UtilizadorLOG { IP = ip ?? "", Nome = nome ?? "" };
        }

        /// <summary>A system notification, shown to every user of the application.</summary>
        public void EnviaNotificacaoSistema(string titulo, string mensagem, UtilizadorLOG remetente)
        {
            Bd.X(Providers.Ident, "insert into D_Mensagem (Titulo, Mensagem, Sistema, Remetente, IP, CreatedOn, CreatedBy) values (@titulo, @mensagem, 1, @remetente, @ip, @agora, @remetente)",
                "titulo", titulo, "mensagem", mensagem, "remetente", remetente.Nome, "ip", remetente.IP, "agora", DateTime.Now);
        }
    }
}
