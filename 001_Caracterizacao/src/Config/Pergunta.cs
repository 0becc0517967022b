/*
 * Holds the settings of one question as plain get/set properties with no logic of their own. The
 * migrations in Versionamento read and rewrite Ordem, OrdemDaCategoria, Categoria, Propriadade and
 * PodeSerPreenchidoPeloUtilizador on stored lists of these objects before serializing them back.
 */
using System.Collections.Generic;
using Caracterizacao.Helpers;
using MilaLia.Core;
using Caracterizacao.Config;

namespace Caracterizacao.Config
{
  public class Pergunta
  {
    public bool ComMedia { get; set; }
    public bool ComTotais { get; set; }
    public bool ComPercentagem { get; set; }
    public int Ordem { get; set; }
    /// <summary>
    /// When every question in a stored list has 0 here, migration V1 numbers the categories from 1
    /// in order of first appearance.
    /// </summary>
    public int OrdemDaCategoria { get; set; }
    public string Categoria { get; set; }
    public string Propriadade { get; set; }
    public string Legenda { get; set; }

    public bool OrdemByValue { get; set; }
    public bool CreatedByUser { get; set; }
    public bool Ativo { get; set; }
    public bool PodeSerPreenchidoPeloUtilizador { get; set; }

    public List<string> OrdemEmLista { get; set; }
    public Dictionary<string, string> Intervalo { get; set; }
    public List<string> Opcoes { get; set; }
    public TiposResposta TipoResposta { get; set; }
    public bool ParaAgregacao { get; set; }
    public bool IsEnquadramento { get; set; }
    public string TextoEnquadramento { get; set; }
  }
}
