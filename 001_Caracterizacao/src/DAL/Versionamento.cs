/*
 * Applies numbered data migrations to the persisted class-characterization settings, each one only
 * until it is recorded. RunMigrations uses reflection to find the subclasses of UpdateBase in the
 * executing assembly and creates an instance of each. It keeps those whose VersionNumber is above
 * the last recorded version and runs them in ascending order, recording each version right after
 * it runs. V1 fills in ordering fields on the stored question list of each class. V2 then wraps
 * each stored question list into a single questionnaire saved under the same key.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Reflection;
using Caracterizacao.Config;
using Caracterizacao.Helpers;
using Caracterizacao.ObjectPersister;
using MilaLia.Core;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace Caracterizacao.DAL
{
  internal abstract class UpdateBase
  {
    /// <summary>
    /// Shared by all migrations; the last version it holds decides which migrations still need to
    /// run.
    /// </summary>
    protected static VersionedHistoryRegistry VersionRegistry = new VersionedHistoryRegistry("Gestor de questionarios");

    protected abstract string Description { get; }
    protected abstract int VersionNumber { get; }

    protected abstract void Run();

    internal static void RunMigrations()
    {
      // When the registry has no version yet, an empty History is used so the filter below still
      // has something to compare against.
      var last = VersionRegistry.GetLastVersion() ?? new VersionedHistoryRegistry.History();

      var currentassembly = Assembly.GetExecutingAssembly();

      var baseType = typeof(UpdateBase);
      // Every subclass is instantiated before filtering, so each one needs a parameterless
      // constructor. For example, with last version 1 only V2 passes and runs.
      var migrations =
        currentassembly.GetTypes().Where( t => t != baseType && baseType.IsAssignableFrom( t ) )
          .Select(t => (UpdateBase)Activator.CreateInstance(t))
          .Where(m => m.VersionNumber > last.Version)
          .OrderBy(m => m.VersionNumber);


      // The version is written only after Run returns. A migration that throws is therefore not
      // recorded, and the migrations after it in this pass do not run.
      foreach ( var migration in migrations.ToList() )
      {
        migration.Run();
        VersionRegistry.CreateVersion( migration.Description , migration.VersionNumber , "Inovar +AZ" );
      }
    }
  }

  internal class V1 : UpdateBase
  {
    private const string KEY_PERFIX = "Caraterizacao";
    private const string DELIMITER = "#";
    private const string DataStoreName = "_NewModelPersistence";
    private const string PkField = "Pk_NewModelPersistence";

    protected override string Description
    {
      get { return "Estrutura inicial para implementar caracterização da turma."; }
    }

    protected override int VersionNumber
    {
      get { return 1; }
    }

    protected override void Run()
    {
      var idsTurmas = new List< int>();

      // Class ids come from keys of the form Caraterizacao#<id> in the SQLite persistence table;
      // the LIKE matches by prefix only.
      var lines =
        SQL.Q(BdItem.SQLite, "Select  Pk_NewModelPersistence from _NewModelPersistence where Pk_NewModelPersistence like 'Caraterizacao%'", SQL.EmptyParam)
          .Distinct<string>(PkField);

      foreach (var line in lines)
      {
        // Keeps the text after the last '#', so 'Caraterizacao#42' yields 42; keys whose tail is
        // not an integer are skipped.
        var id = line.Split(DELIMITER.ToCharArray()).Last();

        if (id.IsInteger())
          idsTurmas.Add(int.Parse(id));
      }

      foreach (var idTurma in idsTurmas)
      {
        // A class with no stored list gets the default configuration, which is saved only if one
        // of the steps below changes it.
        var listaDePerguntas = Persister.DeSerializeModel<List<Pergunta>>(KEY_PERFIX + DELIMITER + idTurma) ??
               DefaultConfig.DefaultConfigIncial();

        var algumPreenchido = false;

        // Preenche nova propriedade "OrdemdaCategoria"
        if (listaDePerguntas.Where(x => x.OrdemDaCategoria != 0).Count() == 0)
        {
          algumPreenchido = true;
          // Categories are numbered 1, 2, … in order of first appearance, so categories A, B, A
          // give A=1 and B=2.
          var categorias = listaDePerguntas.Select(x => x.Categoria).Distinct();
          var i = 1;

          foreach (var categoria in categorias)
          {
            listaDePerguntas.Where(x => x.Categoria == categoria).ToList().ForEach(x => x.OrdemDaCategoria = i);
            i++;
          }
        }

        if (listaDePerguntas.Where(x => x.Ordem == 0).Count() != 0)
        {
          algumPreenchido = true;
          foreach (var pergunta in listaDePerguntas)
          {
            // The max includes orders already assigned earlier in this loop, so orders 0, 0, 3
            // within one category become 4, 5, 3.
            if ( pergunta.Ordem == 0 )
              pergunta.Ordem = listaDePerguntas.Where( x => x.Categoria == pergunta.Categoria ).Max( c => c.Ordem ) + 1 ;
          }
        }

        // Only the first 'Medicação' question that is not yet user-fillable is switched on.
        var houvePergunta = listaDePerguntas.FirstOrDefault( x => x.Propriadade == "Medicação" && !x.PodeSerPreenchidoPeloUtilizador );
        if ( houvePergunta != null )
        {
          houvePergunta.PodeSerPreenchidoPeloUtilizador = true;
          algumPreenchido = true;
        }


        // Saving happens only when one of the steps above changed the list.
        if ( algumPreenchido)
          this.Save(listaDePerguntas, KEY_PERFIX + DELIMITER + idTurma);
      }
    }

    public void Save(List<Pergunta> q, string key )
    {
      Persister.SerializeModel(q, key);
    }
  }

  internal class V2 : UpdateBase
  {
    private const string KEY_PERFIX = "Caraterizacao";
    private const string DELIMITER = "#";
    /// <summary>
    /// The same ID is given to the model questionnaire of every converted class.
    /// </summary>
    private const string GUID = "994DE5B7-023B-4505-A3C0-F2693879F9C9";

    protected override string Description
    {
      get { return "Conversão do sistema de caracterização da turma num gestor de questionarios."; }
    }

    protected override int VersionNumber
    {
      get { return 2; }
    }

    protected override void Run()
    {
      var idsTurmas = new List<int>();

      var lines =
        SQL.Q(BdItem.SQLite, "Select  Pk_NewModelPersistence from _NewModelPersistence where Pk_NewModelPersistence like 'Caraterizacao%'", SQL.EmptyParam)
          .Distinct<string>("Pk_NewModelPersistence");

      foreach (var line in lines)
      {
        var id = line.Split(DELIMITER.ToCharArray()).Last();

        if (id.IsInteger())
          idsTurmas.Add(int.Parse(id));
      }

      foreach (var idTurma in idsTurmas)
      {
        // The same key holds the old question list, so saving here replaces it with the
        // questionnaire list.
        var key = KEY_PERFIX + DELIMITER + idTurma;
        var questionarios = Persister.DeSerializeModel<List<Questionario>>(key);

        // The key counts as unconverted when nothing deserializes as questionnaires or when none
        // of the entries has a Nome.
        if ( questionarios == null || questionarios.Where ( x => x.Nome == null ).Count ()== questionarios.Count())
        {
          questionarios = new List < Questionario > ();
          // Reads the same key again, this time as a question list, and falls back to the default
          // configuration.
          var perguntas = Persister.DeSerializeModel<List<Pergunta>>(key) ?? DefaultConfig.DefaultConfigIncial();
          // With no questions the saved list is empty, but it still replaces the old value under
          // the key.
          if (perguntas.Count > 0)
            questionarios.Add(new Questionario { ID = GUID, Nome = "Questionário modelo", Perguntas = perguntas });

          this.Save(questionarios, key);
        }
      }
    }

    public void Save(List<Questionario> q, string key)
    {
      Persister.SerializeModel(q, key);
    }
  }
}
