using System;
using System.Data;
using System.IO;
using System.Text;
using MilaLia.Core;
using MilaLia.Core.Extensions;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace InovarServices.EnsinoBasico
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
            SetLog(tipo, descricao, Xml(dados), dados == null ? "" : (dados.TableName.NullOrEmpty() ? "dados" : dados.TableName) + ".xml");
        }

        public void SetLog(string tipo, string descricao, byte[] ficheiro, string nomeFicheiro)
        {
            SQL.X(BdItem.Basico, "insert into D_Log (IP, Tipo, Descricao, Ficheiro, NomeFicheiro, CreatedOn, CreatedBy) values (@ip, @tipo, @descricao, @ficheiro, @nomeFicheiro, @createdOn, @createdBy)",
                SQL.Parameter("ip", ip),
                SQL.Parameter("tipo", tipo),
                SQL.Parameter("descricao", descricao ?? ""),
                SQL.Parameter("ficheiro", ficheiro),
                SQL.Parameter("nomeFicheiro", nomeFicheiro ?? ""),
                SQL.Parameter("createdOn", DateTime.Now),
                SQL.Parameter("createdBy", user));
        }

        /// <summary>True when the task has no run logged within the last day.</summary>
        public bool CanRunTask(string taskId)
        {
            return CanRunTask(taskId, 1);
        }

        /// <summary>True when the task has no run logged within the last <paramref name="dias"/> days.</summary>
        public bool CanRunTask(string taskId, int dias)
        {
            var runs = SQL.Q(BdItem.Basico, "select count(*) from D_Log where Tipo = @tipo and CreatedOn > @desde",
                SQL.Parameter("tipo", taskId), SQL.Parameter("desde", DateTime.Now.AddDays(-dias))).FirstCell(0);
            return runs == 0;
        }

        private static byte[] Xml(DataTable dados)
        {
            if (dados == null) return null;
            if (dados.TableName.NullOrEmpty()) dados.TableName = "dados";
            using (var sw = new StringWriter())
            {
                dados.WriteXml(sw, XmlWriteMode.WriteSchema);
                return Encoding.UTF8.GetBytes(sw.ToString());
            }
        }
    }
}
