using System;
using System.Linq;
using GalmelioServices.Sige3ws36;
using MilaLia.Core.Extensions.Data;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.SASE
{
    /// <summary>The log of the school social services (SASE) application: table S_Log (DALSASE.Log) of the Sase database.</summary>
    public class LogsService
    {
        /// <summary>Logs an action on a record (table <paramref name="tabela"/>, key <paramref name="idRegisto"/>); the store keeps IP and user as "&lt;ip&gt; » &lt;user&gt;".</summary>
        public void SaveLog(string accao, int idRegisto, string tabela, string descricao, int ano, string ip, string utilizador)
        {
            var log = new GalmelioDal.DALSASE.Log
            {
                DescricaoLog = accao,
                Fk_TabelaRegisto = idRegisto,
                ValorInicial = tabela ?? "",
                Alteracoes = descricao ?? "",
                AnoEconomcio = ano
            };
            log.Save((ip ?? "") + " » " + (utilizador ?? ""));
        }
    }

    public class ComunicacaoContabilidadeService
    {
        /// <summary>Whether the school sends its SASE movements to the accounting program (D_Configuracao.UsaContabilidade).</summary>
        public bool CheckUsaContabilidade()
        {
            return Bd.Q(Providers.Sase, "select UsaContabilidade from D_Configuracao").FirstCell(0) != 0;
        }
    }

    /// <summary>Brings the stock outputs of the SASE products from SIGE3 (P_ProdutoSaida of the Sase database).</summary>
    public class Sige3Service
    {
        private readonly string url;

        public Sige3Service()
        {
        }

        public Sige3Service(string url)
        {
            this.url = url;
        }

        /// <summary>(True, the service's version) when SIGE3 answers, else (False, the error).</summary>
        public Tuple<bool, string> CheckExisteLigacaoSige3(SIGE3WebServiceSoapClient cliente)
        {
            try
            {
                return Tuple.Create(true, cliente.VerificaLigacao());
            }
            catch (Exception ex)
            {
                return Tuple.Create(false, ex.Message);
            }
        }

        /// <summary>
        /// Records each output SIGE3 lists for the product (its FK_ProdutoOutroPrograma) between the
        /// dates that the product's configuration (outside sector 20) doesn't hold yet, matched by
        /// day and document. <paramref name="substituir"/> first removes the outputs of those days;
        /// with <paramref name="usaContabilidade"/> each new output waits to go to accounting.
        /// Returns how many outputs were written.
        /// </summary>
        public int SincronizeSaidaProdutoSige3_37(int idProduto, DateTime dataInicio, DateTime dataFim, SIGE3WebServiceSoapClient cliente, string utilizador, bool substituir, bool usaContabilidade, string utilizadorLOG)
        {
            var idSige3 = Bd.Q(Providers.Sase, "select FK_ProdutoOutroPrograma from P_Produto where PK_Produto = @produto", "produto", idProduto).FirstCell(0);
            var configuracao = Bd.Q(Providers.Sase, "select PK_ProdutoConfiguracao from P_ProdutoConfiguracao where FK_Produto = @produto and FK_Sector <> 20 order by PK_ProdutoConfiguracao", "produto", idProduto).FirstCell(0);
            if (idSige3 == 0 || configuracao == 0) return 0;

            var saidas = cliente.GetSaidasProduto(idSige3, dataInicio, dataFim);
            if (substituir)
                Bd.X(Providers.Sase, "delete from P_ProdutoSaida where FK_ProdutoConfiguracao = @configuracao and DataSaida >= @inicio and DataSaida < @fim",
                    "configuracao", configuracao, "inicio", dataInicio.Date, "fim", dataFim.Date.AddDays(1));
            var existentes = Bd.Q(Providers.Sase, "select DataSaida, Documento from P_ProdutoSaida where FK_ProdutoConfiguracao = @configuracao", "configuracao", configuracao)
                .Rows.Cast<System.Data.DataRow>().Select(r => Chave(r.Try("DataSaida", DateTime.MinValue), r.Try("Documento", ""))).ToList();
            var novas = 0;
            foreach (var s in saidas.Where(s => !existentes.Contains(Chave(s.Data, s.Documento))))
            {
                Bd.X(Providers.Sase, "insert into P_ProdutoSaida (FK_ProdutoConfiguracao, DataSaida, Quantidade, Documento, ComunicarContabilidade, CreatedBy, CreatedOn) values (@configuracao, @data, @quantidade, @documento, @contabilidade, @utilizador, @agora)",
                    "configuracao", configuracao, "data", s.Data.Date, "quantidade", s.Quantidade, "documento", s.Documento ?? "", "contabilidade", usaContabilidade ? 1 : 0,
                    "utilizador", utilizador ?? "", "agora", DateTime.Now);
                existentes.Add(Chave(s.Data, s.Documento));
                novas++;
            }
            new LogsService().SaveLog("SINCRONIZAÇÃO SIGE " + utilizador, idProduto, "P_ProdutoSaida", novas + " saídas de " + dataInicio.ToString("dd-MM-yyyy") + " a " + dataFim.ToString("dd-MM-yyyy") + (url == null ? "" : " (" + url + ")"), DateTime.Now.Year, "", utilizadorLOG);
            return novas;
        }

        private static string Chave(DateTime data, string documento)
        {
            return data.ToString("yyyyMMdd") + "|" + (documento ?? "").Trim();
        }
    }
}
