using System;
using System.Collections.Generic;
using System.Linq;
using GalmelioDal.DALENSINOBASICO;
using GalmelioServices.DALDTOs;
using MilaLia.Core.Extensions.Data;
using Providers = GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers;

namespace GalmelioServices.EnsinoBasico.Vocacional
{
    public class UtilService
    {
        /// <summary>The levels (C_Nivel) of a teaching type.</summary>
        public IEnumerable<int> GetPKsNiveisEnsino(NivelEnsino nivelEnsino)
        {
            return Bd.Q(Providers.Basico, "select PK_Nivel from C_Nivel where FK_NivelEnsino = @tipo", "tipo", (int)nivelEnsino).Distinct("PK_Nivel");
        }

        /// <summary>The CreatedBy/ModifiedBy text SubSonic saves: "user (ip)", cut to <paramref name="tamanho"/> characters.</summary>
        public static string BuildBySubSonic(string user, string ip, int tamanho)
        {
            var by = string.IsNullOrEmpty(ip) ? (user ?? "") : (user ?? "") + " (" + ip + ")";
            return by.Length > tamanho ? by.Substring(0, tamanho) : by;
        }
    }

    public class TurmaServiceNovoLayout
    {
        /// <summary>For each teaching type, whether the level belongs to it.</summary>
        public Dictionary<NivelEnsino, bool> VerificaNivel(int pkNivel)
        {
            var tipo = Bd.Q(Providers.Basico, "select FK_NivelEnsino from C_Nivel where PK_Nivel = @nivel", "nivel", pkNivel).FirstCell(0);
            return Enum.GetValues(typeof(NivelEnsino)).Cast<NivelEnsino>().ToDictionary(n => n, n => (int)n == tipo);
        }
    }

    public class CurriculosService
    {
        /// <summary>The courses of the levels that run in the school year (AnoLectivoInicio..AnoLectivoFim, 0 for open).</summary>
        public List<DTOCursos> DaListaCursosNivelEnsino(IEnumerable<int> niveis, int pkEscola, int anoLectivo)
        {
            var pks = niveis.ToList();
            if (pks.Count == 0) return new List<DTOCursos>();
            return new CursoCollection().Where(Curso.Columns.Fk_Nivel, SubSonic.Comparison.In, pks).Load()
                .Where(c => (c.AnoLectivoInicio == 0 || c.AnoLectivoInicio <= anoLectivo) && (c.AnoLectivoFim == 0 || c.AnoLectivoFim >= anoLectivo))
                .OrderBy(c => c.Nome).Select(c => new DTOCursos { PK_Curso = c.Pk_Curso, Nome = c.Nome }).ToList();
        }
    }

    public class CursoService
    {
        /// <summary>Adds each discipline the course's matrix lacks, with its category and a distribution of <paramref name="cargaHoraria"/> hours.</summary>
        public void GravarNovasDisciplinas(IEnumerable<int> pksDisciplina, int pkCurso, int pkGrupoOpcaoDisciplinar, string categoria, string subCategoria, bool opcional, string user, string ip, double cargaHoraria)
        {
            var existentes = new MatrizCurricularCollection().Where(MatrizCurricular.Columns.Fk_Curso, pkCurso).Load().Select(m => m.Fk_Disciplina).ToList();
            foreach (var pk in pksDisciplina.Where(d => !existentes.Contains(d)))
            {
                var matriz = new MatrizCurricular { Fk_Curso = pkCurso, Fk_Disciplina = pk, Categoria = categoria, SubCategoria = subCategoria };
                matriz.Save(UtilService.BuildBySubSonic(user, ip, 50));
                new DistribuicaoCurricular { Fk_MatrizCurricular = matriz.Pk_MatrizCurricular, CargaHoraria = cargaHoraria }.Save(UtilService.BuildBySubSonic(user, ip, 50));
            }
        }

        /// <summary>Saves the module on its matrix row; a new module gets its key back in the DTO.</summary>
        public void GravarModuloNaMatriz(DTOModulo modulo, string user, string ip)
        {
            var registo = modulo.Pk_MatrizModuloVocacional == 0 ? new MatrizModuloVocacional() : new MatrizModuloVocacional(modulo.Pk_MatrizModuloVocacional);
            registo.Fk_MatrizCurricular = modulo.Fk_MatrizCurricular;
            if (modulo.Nome != null) registo.Nome = modulo.Nome;
            registo.Save(UtilService.BuildBySubSonic(user, ip, 50));
            modulo.Pk_MatrizModuloVocacional = registo.Pk_MatrizModuloVocacional;
        }
    }

    public class CurriculosServiceNovoLayout
    {
        /// <summary>
        /// Gives every class of the year that follows the matrix rows' course an offer (and its
        /// first shift) of each row it lacks.
        /// </summary>
        public void ActualizaDisciplinasTurmas(IEnumerable<int> pksMatrizCurricular, int anoLectivo, string user, string ip)
        {
            foreach (var pkMatriz in pksMatrizCurricular)
            {
                var turmas = Bd.Q(Providers.Basico, "select distinct t.PK_Turma from M_Turma t join M_OfertaCurricular oc on oc.FK_Turma = t.PK_Turma " +
                    "join C_MatrizCurricular mz on mz.PK_MatrizCurricular = oc.FK_MatrizCurricular " +
                    "where t.AnoLectivo = @ano and mz.FK_Curso = (select FK_Curso from C_MatrizCurricular where PK_MatrizCurricular = @matriz) " +
                    "and not exists (select 1 from M_OfertaCurricular o2 where o2.FK_Turma = t.PK_Turma and o2.FK_MatrizCurricular = @matriz)",
                    "ano", anoLectivo, "matriz", pkMatriz).Distinct("PK_Turma");
                foreach (var pkTurma in turmas)
                {
                    var oferta = new OfertaCurricular { Fk_Turma = pkTurma, Fk_MatrizCurricular = pkMatriz };
                    oferta.Save(UtilService.BuildBySubSonic(user, ip, 50));
                    new OfertaTurno { Fk_OfertaCurricular = oferta.Pk_OfertaCurricular, Numero = 1 }.Save(UtilService.BuildBySubSonic(user, ip, 50));
                }
            }
        }
    }

    public class AvaliacaoService
    {
        /// <summary>Moves the module's grades (M_AvaliacaoModuloVocacional) from the old matrix row to the new one.</summary>
        public void AlterarMatrizCurricularAoModulo(int pkMatrizCurricularAntiga, int pkMatrizModuloVocacional, int pkMatrizCurricularNova, string user, string ip)
        {
            Bd.X(Providers.Basico, "update M_AvaliacaoModuloVocacional set FK_MatrizCurricular = @nova, ModifiedBy = @user, ModifiedOn = @agora " +
                "where FK_MatrizModuloVocacional = @modulo and FK_MatrizCurricular = @antiga",
                "nova", pkMatrizCurricularNova, "user", UtilService.BuildBySubSonic(user, ip, 50), "agora", DateTime.Now,
                "modulo", pkMatrizModuloVocacional, "antiga", pkMatrizCurricularAntiga);
        }
    }
}
