' Detects and manages timetable rows whose class id matches no existing class. ListarHorarioOrfaos
' builds a NOT IN filter from ListarPKsTurma and returns a map from timetable pk to class id. The
' existence check, the naming and the deletions all go through that map. Deleting first logs a
' full snapshot of the rows. Rows can also be orphaned on purpose by moving them to a new negative
' class id. ListarHorarioDaTurma then rebuilds such a class's timetable, and other members list
' first-cycle classes by whether they have a timetable.
Imports InovarServices
Imports InovarDal
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports InovarServices.EnsinoBasico
Imports System.Data.SqlClient
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions
Imports h = InovarDal.DALIDENT.Horario
Imports s = InovarDal.DALIDENT.Sala
Imports disc = InovarDal.DALENSINOBASICO.Disciplina
Imports turma = InovarDal.DALENSINOBASICO.Turma

Namespace Regular.Aux
Public Class HorariosRelacionadosComTurmasInexistentes

    ''' <summary>
    ''' Keeps only entries with a positive timetable pk and names each distinct class id in order of
    ''' first appearance. The number is the count before insertion, so class ids 7, -3, 7 give 7 →
    ''' "Horário 0" and -3 → "Horário 1".
    ''' </summary>
    Public Function ListarNomesHorariosOrfaos() As Dictionary(Of Integer, String)
        Dim horariosOrfaos = New Dictionary(Of Integer, String)

        For Each x In ListarHorarioOrfaos().Where(Function(y) y.Key > 0)
            If horariosOrfaos.ContainsKey(x.Value) = False Then
                horariosOrfaos(x.Value) = "Horário " & horariosOrfaos.Count
            End If
        Next

        Return horariosOrfaos
    End Function

    ''' <summary>
    ''' Merges rows that describe the same slot. The key joins the zero-padded day, times,
    ''' discipline, shift, option group and discipline type. The first row for a key becomes the
    ''' DTO, and every row, including that first one, adds its pk and teacher to Agrupado. Two
    ''' teachers in one slot therefore give one DTO with two Agrupado entries.
    ''' </summary>
    Public Function ListarHorarioDaTurma(pkTurma As Int32, dataInicio As Date, dataTermo As Date) As List(Of DALDTOs.DTOHorario)
        Dim dic = New Dictionary(Of String, DALDTOs.DTOHorario)

        For Each x In ListarHorarioDaTurmaInexistente(pkTurma, dataInicio, dataTermo)
            Dim chave = x.Dia.To_ddmmyyyy_ZeroPadded & x.HoraInicio & x.HoraTermo & x.FK_Disciplina & x.NumeroTurno & x.FK_GrupoOpcaoDisciplinar & x.FK_TipoDisciplina
            If dic.ContainsKey(chave) = False Then
                dic(chave) = x
            End If
            dic(chave).Agrupado.Add(New DALDTOs.DTOHorarioAgrupado(x.PK_Horario, x.FK_Professor, 0, x.Professor, 0))
        Next

        Return dic.Values.ToList()
    End Function

    ''' <summary>
    ''' A class id of 0 returns an empty list without querying. The room join is a left join, so
    ''' timetable rows without a room are still returned.
    ''' </summary>
    Private Function ListarHorarioDaTurmaInexistente(pkTurma As Int32, dataInicio As Date, dataTermo As Date) As List(Of DALDTOs.DTOHorario)
        Dim lista = New List(Of DALDTOs.DTOHorario)

        If (pkTurma = 0) Then
            Return lista
        End If

        Dim utils = New GLOBAL_.UtilService
        Dim serTurma = New TurmaService()
        Dim dt = SQL.Q(SubSonicHelper.ConnString.SubsonicProviderHelpers.Ident, DALIDENT.DB.Select(h.Columns.Pk_Horario + " Pk_Horario",
                                               h.Columns.Dia + " Dia",
                                               h.Columns.HoraInicio + " HoraInicio",
                                               h.Columns.HoraTermo + " HoraTermo",
                                               h.Columns.NumeroTurno + " NumeroTurno",
                                               h.Columns.GrupoApoio + " GrupoApoio",
                                               h.Columns.Fk_Professor + " Fk_Professor",
                                               h.Columns.Fk_Turma + " Fk_Turma",
                                               h.Columns.Fk_Disciplina + " Fk_Disciplina",
                                               h.Columns.Fk_GrupoOpcaoDisciplinar + " Fk_GrupoOpcaoDisciplinar",
                                               h.Columns.Fk_ActividadeNaoLectiva + " Fk_ActividadeNaoLectiva",
                                               s.Columns.Pk_Sala + " Pk_Sala",
                                               s.Columns.Abreviatura + " Sala",
                                               h.Columns.Fk_TipoDisciplina + " FK_TipoDisciplina",
                                               h.Columns.Fk_ProfessorActividadeNaoLectiva + " Fk_ProfessorActividadeNaoLectiva") _
                                           .From(h.Schema) _
                                           .LeftOuterJoin(s.Pk_SalaColumn, h.Fk_SalaColumn).BuildSqlStatement() & " " &
                                       "WHERE " & h.Columns.Fk_Turma & " = @pkTurma " &
                                       " AND " + utils.SQLIsBetweenParam(h.Columns.Dia, "dataInicio", "dataTermo") &
                                       " AND " & h.Columns.Fk_ActividadeNaoLectiva & " = 0",
                     SQL.Parameter("pkTurma", pkTurma),
                     SQL.Parameter("dataInicio", dataInicio.Date),
                     SQL.Parameter("dataTermo", dataTermo.Date))

        ' Discipline names are fetched once for every discipline id in the result. They are then
        ' looked up per row with DataTable.Select instead of one query per row.
        Dim dtDisc = DALENSINOBASICO.DB.Select("DISTINCT " & disc.Columns.Pk_Disciplina + " Pk_Disciplina",
                                  disc.Columns.Sigla + " Sigla",
                                  disc.Columns.NomeExtenso + " Disciplina") _
                                .From(disc.Schema) _
                                .Where(disc.Columns.Pk_Disciplina) _
                                .[In](dt.Distinct("Fk_Disciplina")) _
                                .ExecuteDataSet().Tables(0)

        ' Teachers, activities, the class and its name are also resolved once before the loop and
        ' indexed per row.
        Dim profs = EnsinoBasico.UtilService.DaIdentProfs(dt.Distinct("Fk_Professor"))
        Dim anls = EnsinoBasico.UtilService.HashActividadesNaoLectiva(dt.Distinct("Fk_ActividadeNaoLectiva"))
        Dim dto = New DALENSINOBASICO.Turma(pkTurma)
        Dim nomeTurma = serTurma.DaNomeAnoTurma(pkTurma)

        For Each row As DataRow In dt.Rows
            Dim dia = row.Try("Dia", Now.Date)
            Dim horaInicio = row.Try("HoraInicio", Now.ToShortTimeString())
            Dim horaTermo = row.Try("HoraTermo", Now.ToShortTimeString())
            Dim numeroTurno = row.Try("NumeroTurno", 0)
            Dim fkProf = row.Try("Fk_Professor", 0)
            Dim fkTurma = row.Try("Fk_Turma", 0)
            Dim fkDisciplina = row.Try("Fk_Disciplina", 0)
            Dim fkGrupoOpcaoDisc = row.Try("Fk_GrupoOpcaoDisciplinar", 0)
            Dim fkANL = row.Try("Fk_ActividadeNaoLectiva", 0)
            Dim sala = row.Try("Sala", "n/a")
            Dim fkTipoDisc = row.Try("FK_TipoDisciplina", 0)
            Dim fkProfANL = row.Try("Fk_ProfessorActividadeNaoLectiva", 0)
            Dim fkSala = row.Try("Pk_Sala", 0)

            ' The query only keeps rows whose FK_ActividadeNaoLectiva is 0, so every row reads the
            ' same entry here.
            Dim anl = anls(fkANL)

            Dim whereStatement = {"Pk_Disciplina = " & fkDisciplina}
            Dim disciplinas = dtDisc.Select(String.Join(" AND ", whereStatement))
            Dim siglaDisciplina = "n/a"
            Dim nomeDisciplina = "n/a"
            Dim dtoTurma = "n/a"
            Dim nomeTurmaAllOrNothing = "n/a"

            ' Only positive ids get the class designation and name. An id made negative by
            ' GravarHorarioDaTurmaComoOrfao keeps "n/a" for both.
            If pkTurma > 0 Then
                dtoTurma = dto.Designacao
                nomeTurmaAllOrNothing = nomeTurma
            End If

            ' A discipline id that is not found, such as 0, leaves sigla and name at "n/a".
            If disciplinas.Length > 0 Then
                siglaDisciplina = disciplinas(0).Try("Sigla", "n/a")
                nomeDisciplina = disciplinas(0).Try("Disciplina", "")
            End If

            lista.Add(New DALDTOs.DTOHorario(row.Try("Pk_Horario", 0), dia, horaInicio, horaTermo, numeroTurno, "", fkProf, fkTurma, fkDisciplina, fkGrupoOpcaoDisc, fkANL, fkSala, siglaDisciplina, sala, 0, 0, profs(fkProf).Nome,
            anl.Actividade, nomeDisciplina, fkTipoDisc, nomeTurmaAllOrNothing, dtoTurma, fkProfANL))
        Next

        dtDisc.Dispose()
        dt.Dispose()

        Return lista
    End Function

    ''' <summary>
    ''' Uses the version without a date range, so it looks at every row created from the fixed
    ''' cutoff onward.
    ''' </summary>
    Public Function ListarSeHaCasos() As Boolean
        Return ListarHorarioOrfaos().Count > 0
    End Function

    ''' <summary>
    ''' Filters by CreatedOn, not by Dia. Any class id that is absent from the existing class pks
    ''' counts as an orphan, including the negative ids written by GravarHorarioDaTurmaComoOrfao.
    ''' </summary>
    Public Function ListarHorarioOrfaos() As IDictionary(Of Int32, Int32)
        Dim ser = New GLOBAL_.UtilService

        Using dt = SQL.Q(BdItem.Ident, DALIDENT.DB.Select(h.Columns.Pk_Horario + " PK", h.Columns.Fk_Turma + " FK_Turma").From(h.Schema).BuildSqlStatement() & " " &
          "WHERE " & h.Columns.Fk_Turma & " NOT IN " & GLOBAL_.UtilService.BuildIN(ListarPKsTurma(), "") & " " &
          "AND " & ser.SQLDateGreaterOrEqual(h.Columns.CreatedOn, New Date(2013, 8, 1)), SQL.EmptyParam)
            Return dt.ToDictionary(Of Int32, Int32)("PK", "FK_Turma")
        End Using
    End Function

    ''' <summary>
    ''' Same as the version above, but filters by timetable day between inicio and termo, with the
    ''' time of day dropped from both.
    ''' </summary>
    Public Function ListarHorarioOrfaos(inicio As Date, termo As Date) As IDictionary(Of Int32, Int32)
        Dim ser = New GLOBAL_.UtilService

        Using dt = SQL.Q(BdItem.Ident, DALIDENT.DB.Select(h.Columns.Pk_Horario + " PK", h.Columns.Fk_Turma + " FK_Turma").From(h.Schema).BuildSqlStatement() & " " &
          "WHERE " & h.Columns.Fk_Turma & " NOT IN " & GLOBAL_.UtilService.BuildIN(ListarPKsTurma(), "") & " " &
          "AND " + ser.SQLIsBetweenParam(h.Columns.Dia, "inicio", "termo"), SQL.Parameter("inicio", inicio.Date), SQL.Parameter("termo", termo.Date))
            Return dt.ToDictionary(Of Int32, Int32)("PK", "FK_Turma")
        End Using
    End Function

    Private Function ListarPKsTurma() As IEnumerable(Of Int32)
        Using dt = DALENSINOBASICO.DB.Select(turma.Columns.Pk_Turma + " PK").From(turma.Schema).ExecuteDataSet.Tables(0)
            Dim pks = dt.Distinct("PK")
            ' Adding 0 to the list keeps rows with no class (fk_turma 0) from being reported as
            ' orphans.
            pks.Add(0)

            Return pks
        End Using
    End Function

    ''' <summary>
    ''' Deletes every orphan found by the version without a date range.
    ''' </summary>
    Public Sub ApagarCasos(user As String, ip As String)
        Dim casos = ListarHorarioOrfaos()
        ApagarHorarios(user, ip, casos.Keys)
    End Sub

    ''' <summary>
    ''' Deletes only the orphans whose day falls between inicio and termo.
    ''' </summary>
    Public Sub ApagarCasos(user As String, ip As String, inicio As Date, termo As Date)
        Dim casos = ListarHorarioOrfaos(inicio, termo)
        ApagarHorarios(user, ip, casos.Keys)
    End Sub

    Private Sub ApagarHorarios(user As String, ip As String, pks As IEnumerable(Of Int32))
        ' An empty set returns before anything is logged or deleted.
        If pks.Count = 0 Then
            Return
        End If

        ' The full rows are read and logged under the fixed task id, with user and ip, before the
        ' delete runs. Once the rows are deleted they can no longer be read for the log.
        Using dt = DALIDENT.DB.Select().From(h.Schema).Where(h.Columns.Pk_Horario).[In](pks).ExecuteDataSet().Tables(0)
            Dim log = New EnsinoBasico.LogService(user, ip)
            log.SetLog("3F3F9278-3355-4370-98E9-D579660803CF", dt)
        End Using

        DALIDENT.DB.Delete().From(h.Schema).Where(h.Columns.Pk_Horario).[In](pks).Execute()
    End Sub

    Public Sub GravarHorarioDaTurmaComoOrfao(pkTurma As Int32)
        ' Takes the smallest class id in the whole table, clamps it to at most 0 and subtracts 1.
        ' A minimum of 15 gives -1, and -4 gives -5. The result is lower than every class id in
        ' use, so the moved rows get an id of their own that no class has.
        Using dt = DALIDENT.DB.Select(New SubSonic.Aggregate(h.Columns.Fk_Turma, SubSonic.AggregateFunction.Min)).From(h.Schema).ExecuteDataSet.Tables(0)
            Dim minPkTurma = dt.FirstCell(Of Int32)(0)
            If minPkTurma > 0 Then
                minPkTurma = 0
            End If
            minPkTurma -= 1

            GravarHorariosDumaTurmaParaOutra(pkTurma, minPkTurma)
        End Using
    End Sub

    ''' <summary>
    ''' Moves every row of one class id to another in a single update and clears modifiedby.
    ''' </summary>
    Public Sub GravarHorariosDumaTurmaParaOutra(pkTurmaNoHorario As Int32, pkTurma As Int32)
        SQL.X(BdItem.Ident, "update h_horario set fk_turma = " & pkTurma & ", modifiedby='', modifiedon=getdate()where fk_turma = " & pkTurmaNoHorario, SQL.EmptyParam)
    End Sub

    ''' <summary>
    ''' Picks the school year's classes with Fk_Ano 5 to 8 that were created by the
    ''' "MoverTurmasPriCiclo2013ParaNovoDecretoLei" process, then builds their DTOs for the given
    ''' school.
    ''' </summary>
    Public Function ListarTurmasPriCiclo(anoLectivo As Integer, pkEscola As Int32) As List(Of DALDTOs.DTOTurmas)
        Dim ser = New TurmaService
        Using dt As DataTable = DALENSINOBASICO.DB.Select(turma.Columns.Pk_Turma + " Pk_Turma").From(turma.Schema).Where(turma.Columns.AnoLectivo).IsEqualTo(anoLectivo).[And](turma.Columns.Fk_Ano).[In](New Object() {5, 6, 7, 8}).[And](turma.Columns.CreatedBy).IsEqualTo("MoverTurmasPriCiclo2013ParaNovoDecretoLei").OrderAsc(turma.Columns.Fk_Ano).OrderAsc(turma.Columns.Designacao).ExecuteDataSet.Tables(0)
            Return ser.Get_ListaTurmas(dt.Distinct("Pk_Turma"), pkEscola)
        End Using
    End Function

    Public Function ListarTurmasPriCicloComHorario(anoLectivo As Integer, pkEscola As Int32) As List(Of DALDTOs.DTOTurmas)
        Dim turmas = ListarTurmasPriCiclo(anoLectivo, pkEscola)

        ' Makes one timetable lookup per class to drop those that have no rows.
        turmas.RemoveAll(Function(x) ListarSeTurmaTemHorario(x.PK_Turma) = False)

        Return turmas
    End Function

    Public Function ListarTurmasPriCicloSemHorario(anoLectivo As Integer, pkEscola As Int32) As List(Of DALDTOs.DTOTurmas)
        Dim turmas = ListarTurmasPriCiclo(anoLectivo, pkEscola)

        ' The inverse filter: drops every class that has at least one timetable row.
        turmas.RemoveAll(Function(x) ListarSeTurmaTemHorario(x.PK_Turma))

        Return turmas
    End Function

    Private Function ListarSeTurmaTemHorario(pkTurma As Int32) As Boolean
        ' Loads a single row by Fk_Turma. IsNew is False only when a row was found.
        Dim ho = New DALIDENT.Horario(h.Columns.Fk_Turma, pkTurma)
        Return ho.IsNew = False
    End Function

    Public Sub GravarRemocaoDoDocenteDoHorario(pkTurma As Int32, user As String, ip As String)
        ' Negates the teacher ids for every row of the class, so 9 becomes -9 and running it again
        ' restores 9. modifiedby is built by BuildBySubSonic from user, ip and 50.
        SQL.X(BdItem.Ident, "update h_horario set fk_professor = -fk_professor, modifiedon = getdate(), modifiedby = @modifiedBy " & "where fk_turma = @pkTurma",
              SQL.Parameter("modifiedBy", UtilService.BuildBySubSonic(user, ip, 50)),
              SQL.Parameter("pkTurma", pkTurma))
    End Sub

End Class
End Namespace
