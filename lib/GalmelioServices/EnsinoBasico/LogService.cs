using System;
using System.Data;
using System.IO;
using System.Text;
using MilaLia.Core.Extensions.Data;
using SubSonic;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.EnsinoBasico
{
    /// <summary>
    /// Writes the application log (D_Log of the Basico database) on behalf of a user and IP. A
    /// task records each run under its id, and CanRunTask reads those records back.
    /// </summary>
    public class LogService
    {
        private readonly string user;
        private readonly string ip;

        public LogService(string user, string ip)
        {
            this.user = user ?? "";
            this.ip = ip ?? "";
        }

        public void SetLog(string tipo)
        {
            SetLog(tipo, "", null, "");
        }

        /// <summary>Logs the rows of a table (as XML in Ficheiro) under the given type.</summary>
        public void SetLog(string tipo, DataTable dados)
        {
            SetLog(tipo, "", dados);
        }

        public void SetLog(string tipo, string descricao, DataTable dados)
        {
            if (dados != null && string.IsNullOrEmpty(dados.TableName)) dados.TableName = "dados";
            byte[] xml = null;
            if (dados != null)
                using (var sw = new StringWriter())
                {
                    dados.WriteXml(sw, XmlWriteMode.WriteSchema);
                    xml = Encoding.UTF8.GetBytes(sw.ToString());
                }
            SetLog(tipo, descricao, xml, dados == null ? "" : dados.TableName + ".xml");
        }

        /// <summary>Logs a record's column values, as it stands before a change.</summary>
        public void SetLog<T>(string tipo, T registo) where T : ActiveRecord<T>, new()
        {
            SetLog(tipo, registo == null ? "" : registo.ToString(), null, "");
        }

        public void SetLog(string tipo, string descricao, byte[] ficheiro, string nomeFicheiro)
        {
            Bd.X(Providers.Basico, "insert into D_Log (IP, Tipo, Descricao, Ficheiro, NomeFicheiro, CreatedOn, CreatedBy) values (@ip, @tipo, @descricao, @ficheiro, @nomeFicheiro, @createdOn, @createdBy)",
                "ip", ip, "tipo", tipo, "descricao", descricao ?? "", "ficheiro", ficheiro, "nomeFicheiro", nomeFicheiro ?? "",
                "createdOn", DateTime.Now, "createdBy", user);
        }

        /// <summary>True when the task has no run logged within the last day.</summary>
        public bool CanRunTask(string taskId)
        {
            return CanRunTask(taskId, 1);
        }

        /// <summary>True when the task has no run logged within the last <paramref name="dias"/> days.</summary>
        public bool CanRunTask(string taskId, int dias)
        {
            return Bd.Q(Providers.Basico, "select count(*) from D_Log where Tipo = @tipo and CreatedOn > @desde",
                "tipo", taskId, "desde", DateTime.Now.AddDays(-dias)).FirstCell(0) == 0;
        }
    }
}
