' Finds vocational courses whose curricular matrix lacks a single "Prática simulada" component
' tied to discipline 581, and e-mails their list as a throttled scheduled task. It also moves
' given modules into that component. That routine first runs a fixed series of Garante steps so
' the component row exists, is labelled and is the only one so labelled. For each module it then
' repoints enrolment lines, grades, summaries and absences. Two fields carry state between steps:
' the cached component row and an old-to-new enrolment-line map. SetupDataConnections must run
' before any query.
Imports System.Data.SqlClient
Imports GalmelioDal.DALENSINOBASICO
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Collections
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Shared
Imports GalmelioServices
Imports GalmelioServices.DALDTOs
Imports GalmelioServices.EnsinoBasico
Imports GalmelioServices.EnsinoBasico.Vocacional
Imports SubSonic

Public Class CursosVocacionaisSemPraticaSimulada

    ''' <summary>
    ''' Cached matrix row for discipline 581, filled by ListarMatrizPraticaSimulada and kept while
    ''' its course key matches. Each Garante step reads and changes this same object, so a change
    ''' made in one step is seen by the next.
    ''' </summary>
    Private pMatrizCurricular As MatrizCurricular
    ''' <summary>
    ''' Maps an original enrolment-line key to the line that now holds the module.
    ''' GaranteMatriculaAosModulosDePraticaSimulada fills it and GaranteOsModulosNasFaltas reads it.
    ''' Nothing clears it, so entries from earlier modules and calls stay for the instance's
    ''' lifetime.
    ''' </summary>
    Private pLinhasMatriculasVsNovas As Dictionary(Of Integer, Integer)

    Public Sub New()
        pLinhasMatriculasVsNovas = New Dictionary(Of Integer, Integer)
    End Sub

    ''' <summary>
    ''' Takes the vocational level keys and drops those that VerificaNivel flags as
    ''' ProfissionalCand. It then lists the school's courses for the year on the remaining levels
    ''' and keeps only those failing ListarSeCursoTemPraticaSimulada. Each listed course costs one
    ''' matrix query.
    ''' </summary>
    Public Function ListarCursos(pkEscola As Integer, anoLectivo As Integer) As List(Of DTOCursos)
        Dim curriculosSrv As New CurriculosService
        Dim utilSrv As New UtilService
        Dim turmaSrv As New TurmaServiceNovoLayout
        Dim nives = utilSrv.GetPKsNiveisEnsino(NivelEnsino.Vocacional).ToList
        ' VerificaNivel returns a result indexed by level, and a level is removed when its
        ' ProfissionalCand entry is true.
        nives.RemoveAll(Function(pk) turmaSrv.VerificaNivel(pk)(NivelEnsino.ProfissionalCand))
        Dim cursos = curriculosSrv.DaListaCursosNivelEnsino(nives, pkEscola, anoLectivo)
        cursos.RemoveAll(Function(x) ListarSeCursoTemPraticaSimulada(x.PK_Curso))

        Return cursos
    End Function

    ''' <summary>
    ''' The first step must create the discipline-581 row, because every later step and the loop
    ''' look that row up. Relabelling the row comes before demoting other rows, because the demotion
    ''' excludes this row by its key.
    ''' </summary>
    Public Sub MoverModulosParaPraticaSimulada(modulos As IEnumerable(Of DTOModulo), pkCurso As Integer, user As String, ip As String)
        GaranteDisciplinaPraticaSimuladaNoCurso(pkCurso, user, ip)
        GaranteCargaHorariaNaPraticaSimulada(pkCurso, user, ip)
        GaranteDisciplinaPraticaSimuladaNasTurmas(pkCurso, user, ip)
        GaranteComponentePraticaSimulada(pkCurso, user, ip)
        GaranteApenasUmaPraticaSimulada(pkCurso, user, ip)

        Dim cursoSrv = New CursoService
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)

        For Each modulo In modulos
            ' The old matrix and module keys are read before the save. The key is read again after
            ' GravarModuloNaMatriz, and summaries and absences still point at the old key.
            Dim matrizAntigoId = modulo.Fk_MatrizCurricular
            Dim matrizModuloAntigoId = modulo.Pk_MatrizModuloVocacional
            modulo.Fk_MatrizCurricular = matriz.Pk_MatrizCurricular
            cursoSrv.GravarModuloNaMatriz(modulo, user, ip)
            Dim matrizModuloNovoId = modulo.Pk_MatrizModuloVocacional

            ' This call must come before GaranteOsModulosNasFaltas, because it fills the line map
            ' that the absences step looks up.
            GaranteMatriculaAosModulosDePraticaSimulada(modulo.Pk_MatrizModuloVocacional, pkCurso, user, ip)
            GaranteAsNotasAosModulosDaPraticaSimulada(matrizAntigoId, modulo.Pk_MatrizModuloVocacional, matriz.Pk_MatrizCurricular, user, ip)
            GaranteOsModulosAosSumarios(matrizModuloAntigoId, matrizModuloNovoId, matrizAntigoId, modulo.Fk_MatrizCurricular, user, ip)
            GaranteOsModulosNasFaltas(matrizModuloAntigoId, matrizModuloNovoId, user, ip)
        Next
    End Sub

    ''' <summary>
    ''' Fixed key under which LogService checks whether the task may run and records that it ran.
    ''' </summary>
    Public ReadOnly Property TaskID As String
        Get
            Return "A45E7BB9-8280-45F6-94C0-3DCF256A78E9"
        End Get
    End Property

    ''' <summary>
    ''' School key 1 is used both for the active year and for the course list. Mail goes out only
    ''' when a course is found. The run is logged whenever CanRunTask (called with 15) allows it,
    ''' even when nothing is sent.
    ''' </summary>
    Public Sub Run()
        Dim logService = New LogService(TaskName, "")

        If Not logService.CanRunTask(TaskID, 15) Then Exit Sub

        Dim anoLectivoSrv = New AnoLectivoService
        Dim anoLectivoId = anoLectivoSrv.GetAnoLectivoActivo(1)
        Dim dados = ListarCursos(1, anoLectivoId)

        If dados.Count > 0 Then
            ' The table exists only to build the HTML body and is disposed once the mail is sent.
            Using dataTable = dados.ToDataTable()
                Email.Send(TaskName, dataTable.ToHTML(1), Email.EMAILS.CyleRo)
            End Using
        End If

        logService.SetLog(TaskID)
    End Sub

    ''' <summary>
    ''' Points both the SubSonic providers and the SQL helper at the same strings. The dictionary
    ''' indexer throws KeyNotFoundException when any of the ten BdItem keys is absent.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.Galmelio))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.Ident))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections(BdItem.Efa))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections(BdItem.FModulares))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.Imagens))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections(BdItem.Misi))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections(BdItem.Pessoal))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections(BdItem.Profissional))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections(BdItem.Recorrente))
        GalmelioDal.SubSonicHelper.Provider.SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections(BdItem.Sase))

        SQL.SetConnectionString(BdItem.Galmelio, connections(BdItem.Galmelio))
        SQL.SetConnectionString(BdItem.Ident, connections(BdItem.Ident))
        SQL.SetConnectionString(BdItem.Efa, connections(BdItem.Efa))
        SQL.SetConnectionString(BdItem.FModulares, connections(BdItem.FModulares))
        SQL.SetConnectionString(BdItem.Imagens, connections(BdItem.Imagens))
        SQL.SetConnectionString(BdItem.Misi, connections(BdItem.Misi))
        SQL.SetConnectionString(BdItem.Pessoal, connections(BdItem.Pessoal))
        SQL.SetConnectionString(BdItem.Profissional, connections(BdItem.Profissional))
        SQL.SetConnectionString(BdItem.Recorrente, connections(BdItem.Recorrente))
        SQL.SetConnectionString(BdItem.Sase, connections(BdItem.Sase))
    End Sub

    Public ReadOnly Property TaskName As String
        Get
            Return "Notificar administrador de cursos vocacionais sem Prática Simulada"
        End Get
    End Property

    ''' <summary>
    ''' True only when exactly one row is labelled "Prática simulada" and at least one row has
    ''' discipline 581; the two need not be the same row. For example, two labelled rows give a
    ''' count of 2, so the course counts as lacking the component and is reported.
    ''' </summary>
    Private Function ListarSeCursoTemPraticaSimulada(pkCurso As Integer) As Boolean
        Dim matriz As MatrizCurricularCollection = New MatrizCurricularCollection().Where(MatrizCurricular.Columns.Fk_Curso, pkCurso).Load()
        Return (matriz.Where(Function(x) x.SubCategoria = "Prática simulada").Count = 1) AndAlso (matriz.Where(Function(x) x.Fk_Disciplina = 581).Count > 0)
    End Function

    ''' <summary>
    ''' Adds discipline 581 as Vocacional / "Prática simulada" only when no such row exists. The
    ''' cache then still holds Nothing, so the next ListarMatrizPraticaSimulada call queries again
    ''' and finds the new row.
    ''' </summary>
    Private Sub GaranteDisciplinaPraticaSimuladaNoCurso(pkCurso As Integer, user As String, ip As String)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)
        If Not matriz Is Nothing Then Exit Sub

        Dim cursoSrv = New CursoService
        cursoSrv.GravarNovasDisciplinas({581}, pkCurso, 0, "Vocacional", "Prática simulada", False, user, ip, 0)
    End Sub

    ''' <summary>
    ''' Sets the hours to 1 on the component's distribution rows whose hours are below 0.1. For
    ''' example, 0 or 0.05 becomes 1, while 0.1 stays as it is. The user text goes in as a
    ''' parameter; the matrix key is an integer concatenated into the SQL.
    ''' </summary>
    Private Sub GaranteCargaHorariaNaPraticaSimulada(pkCurso As Integer, user As String, ip As String)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)
        If (matriz Is Nothing) Then Exit Sub

        SQL.X(BdItem.Galmelio, "update " & Tables.DistribuicaoCurricular & " set " & {DistribuicaoCurricular.Columns.CargaHoraria & " = 1", DistribuicaoCurricular.Columns.ModifiedBy & " = @user", DistribuicaoCurricular.Columns.ModifiedOn & " = getdate()"}.ToCsv() & " where " & DistribuicaoCurricular.Columns.Fk_MatrizCurricular & " = " & matriz.Pk_MatrizCurricular & " and " & DistribuicaoCurricular.Columns.CargaHoraria & " < 0.1",
              SQL.Parameter(Of String)("user", UtilService.BuildBySubSonic(user, ip, 50)))
    End Sub

    ''' <summary>
    ''' Refreshes the turmas' disciplines for the component row once for each school year in the
    ''' course's range.
    ''' </summary>
    Private Sub GaranteDisciplinaPraticaSimuladaNasTurmas(pkCurso As Integer, user As String, ip As String)
        Dim currSrv = New CurriculosServiceNovoLayout
        Dim curso = New Curso(pkCurso)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)

        ' The years are changed only on this in-memory object, which is not saved here. If the
        ' end year is before the start year, the end becomes 2014, or the start year when that
        ' is later, so at least one year runs.
        If (curso.AnoLectivoInicio = 0) Then
            curso.AnoLectivoInicio = 2013
            curso.AnoLectivoFim = 2014
        End If
        If (curso.AnoLectivoFim < curso.AnoLectivoInicio) Then curso.AnoLectivoFim = Math.Max(2014, curso.AnoLectivoInicio)

        ' The loop bounds are inclusive. A course with start year 0 gets 2013 to 2014, so the loop
        ' runs twice.
        For anoLectivo = curso.AnoLectivoInicio To curso.AnoLectivoFim
            currSrv.ActualizaDisciplinasTurmas({matriz.Pk_MatrizCurricular}, anoLectivo, user, ip)
        Next
    End Sub

    ''' <summary>
    ''' Returns early when the row is already labelled. Otherwise it sets the category and
    ''' subcategory and saves the cached object, so later lookups in this call see the new labels.
    ''' </summary>
    Private Sub GaranteComponentePraticaSimulada(pkCurso As Integer, user As String, ip As String)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)
        If (matriz.SubCategoria = "Prática simulada") Then Exit Sub

        matriz.Categoria = "Vocacional"
        matriz.SubCategoria = "Prática simulada"
        matriz.Save(UtilService.BuildBySubSonic(user, ip, 50))
    End Sub

    ''' <summary>
    ''' Relabels as "Vocacional" every other row of the course whose subcategory contains "Prática
    ''' simulada" anywhere (the LIKE pattern has wildcards on both sides). The 581 row is left as
    ''' the only labelled one, which the exactly-one test in ListarSeCursoTemPraticaSimulada
    ''' requires.
    ''' </summary>
    Private Sub GaranteApenasUmaPraticaSimulada(pkCurso As Integer, user As String, ip As String)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)

        SQL.X(BdItem.Galmelio, "update " & Tables.MatrizCurricular & " set " & String.Join(", ", New String() {
            MatrizCurricular.Columns.SubCategoria & " = @DESCRICAO_COMPONENTE_VOCACIONAL",
            MatrizCurricular.Columns.ModifiedBy & " = @user",
            MatrizCurricular.Columns.ModifiedOn & " = getdate()"}) & " where " & MatrizCurricular.Columns.Fk_Curso & " = @pkCurso and " & MatrizCurricular.Columns.Pk_MatrizCurricular & " <> @Pk_MatrizCurricular and " & MatrizCurricular.Columns.SubCategoria & " like @DESCRICAO_COMPONENTE_PRATICA",
              SQL.Parameter(Of String)("DESCRICAO_COMPONENTE_VOCACIONAL", "Vocacional"),
              {SQL.Parameter(Of String)("user", UtilService.BuildBySubSonic(user, ip, 50)),
               SQL.Parameter(Of Integer)("pkCurso", pkCurso),
               SQL.Parameter(Of Integer)("Pk_MatrizCurricular", matriz.Pk_MatrizCurricular),
               SQL.Parameter(Of String)("DESCRICAO_COMPONENTE_PRATICA", "%Prática simulada%")})
    End Sub

    ''' <summary>
    ''' Queries again whenever the cache is empty or belongs to another course. A course with no 581
    ''' row therefore queries on every call. When several 581 rows exist, the first returned is
    ''' used.
    ''' </summary>
    Private Function ListarMatrizPraticaSimulada(pkCurso As Integer) As MatrizCurricular
        If (pMatrizCurricular Is Nothing) OrElse (pMatrizCurricular.Fk_Curso <> pkCurso) Then
            pMatrizCurricular = DB.Select().From(MatrizCurricular.Schema).Where(MatrizCurricular.Columns.Fk_Curso).IsEqualTo(pkCurso).And(MatrizCurricular.Columns.Fk_Disciplina).IsEqualTo(581).ExecuteAsCollection(Of MatrizCurricularCollection).FirstOrDefault
        End If
        Return pMatrizCurricular
    End Function

    ''' <summary>
    ''' For each enrolment-module row on the given module, it finds the same enrolment's line whose
    ''' curricular offer uses the component matrix. It repoints the row to that line, records old
    ''' line to new line in the map, and saves.
    ''' </summary>
    Private Sub GaranteMatriculaAosModulosDePraticaSimulada(pkMatrizModuloVocacional As Integer, pkCurso As Integer, user As String, ip As String)
        Dim matriz = ListarMatrizPraticaSimulada(pkCurso)
        Dim logSrv = New LogService(user, ip)
        Dim modulosVocacionais = New LinhaMatriculaModuloVocacionalCollection().Where(LinhaMatriculaModuloVocacional.Columns.Fk_MatrizModuloVocacional, pkMatrizModuloVocacional).Load

        For Each modulo As LinhaMatriculaModuloVocacional In modulosVocacionais
            ' Logs the row as stored before it is changed.
            If (Not modulo.IsNew) Then logSrv.SetLog(Of LinhaMatriculaModuloVocacional)("98DD0908-A192-4C05-B0D1-2BCEB5C8B63A", modulo)

            Dim linhaMatricula = New LinhaMatricula(modulo.Fk_LinhaMatricula)
            ' Joins each enrolment line to its turn offer and curricular offer. This keeps lines
            ' of the same enrolment whose offer belongs to the component matrix.
            Using dt = DB.Select(LinhaMatricula.Columns.Pk_LinhaMatricula).From(LinhaMatricula.Schema).
                InnerJoin(OfertaTurno.Pk_OfertaTurnoColumn, LinhaMatricula.Fk_OfertaTurnoColumn).
                InnerJoin(OfertaCurricular.Pk_OfertaCurricularColumn, OfertaTurno.Fk_OfertaCurricularColumn).
                Where(LinhaMatricula.Columns.Fk_Matricula).IsEqualTo(linhaMatricula.Fk_Matricula).
                And(OfertaCurricular.Columns.Fk_MatrizCurricular).IsEqualTo(matriz.Pk_MatrizCurricular).ExecuteDataSet.Tables(0)
                ' Takes the first column of the first row. When the enrolment has several such
                ' lines, the first one returned wins.
                modulo.Fk_LinhaMatricula = dt.FirstCell(Of Integer)(0)
            End Using
            ' The key is the original line key, because linhaMatricula was loaded before the row
            ' was repointed.
            pLinhasMatriculasVsNovas(linhaMatricula.Pk_LinhaMatricula) = modulo.Fk_LinhaMatricula

            ' Rows loaded from the database keep their module and situation; only unsaved rows get
            ' them set here.
            If (modulo.IsNew) Then
                modulo.Fk_MatrizModuloVocacional = pkMatrizModuloVocacional
                modulo.Fk_Situacao = 1
            End If
            modulo.Save(UtilService.BuildBySubSonic(user, ip, 250))
        Next
    End Sub

    ''' <summary>
    ''' Hands the move of grades from the old matrix to the component matrix to AvaliacaoService for
    ''' this module.
    ''' </summary>
    Private Sub GaranteAsNotasAosModulosDaPraticaSimulada(pkMatrizCurricularAntiga As Integer, pkMatrizModuloVocacional As Integer, pkMatrizCurricularNova As Integer, user As String, ip As String)
        Dim avaliacoesSrv = New AvaliacaoService
        avaliacoesSrv.AlterarMatrizCurricularAoModulo(pkMatrizCurricularAntiga, pkMatrizModuloVocacional, pkMatrizCurricularNova, user, ip)
    End Sub

    ''' <summary>
    ''' Moves each saved summary on the old module to the new module. It finds the old offer that
    ''' matches the summary's discipline, turn offer and turma. It then takes the new matrix's offer
    ''' for the same turma and turn number. A summary with no match on either side stays on the old
    ''' module.
    ''' </summary>
    Private Sub GaranteOsModulosAosSumarios(moduloIdAntigo As Integer, moduloIdNovo As Integer, matrizIdAntigo As Integer, matrizIdNovo As Integer, user As String, ip As String)
        Dim logSrv = New LogService(user, ip)
        Dim matrizAntiga = ListarDetalhesMatriz(matrizIdAntigo)
        Dim matrizNova = ListarDetalhesMatriz(matrizIdNovo)

        For Each sumario As ProfessorSumario In New ProfessorSumarioCollection().Where(ProfessorSumario.Columns.Fk_MatrizModuloVocacional, moduloIdAntigo).Load()
            If (sumario.IsNew) Then Continue For

            logSrv.SetLog(Of ProfessorSumario)("A58C0A30-2D2B-4EAF-90D8-2F36EED04DB0", sumario)

            Dim sumarioTurmaTurnoOld = matrizAntiga.FirstOrDefault(Function(x) x.DisciplinaId = sumario.Fk_Disciplina AndAlso x.OfertaTurnoId = sumario.Fk_OfertaTurno AndAlso x.TurmaId = sumario.Fk_Turma)
            If (sumarioTurmaTurnoOld Is Nothing) Then Continue For

            ' Matching is by turn number, not by turn-offer key, because each matrix has its own
            ' offers. For example, turn 2 of turma 10 in the old matrix maps to turn 2 of turma 10
            ' in the new one.
            Dim sumarioTurmaTurnoNew = matrizNova.FirstOrDefault(Function(x) x.TurmaId = sumario.Fk_Turma AndAlso x.Turno = sumarioTurmaTurnoOld.Turno)
            If (sumarioTurmaTurnoNew Is Nothing) Then Continue For

            sumario.Fk_MatrizModuloVocacional = moduloIdNovo
            sumario.Fk_Disciplina = sumarioTurmaTurnoNew.DisciplinaId
            sumario.Fk_OfertaTurno = sumarioTurmaTurnoNew.OfertaTurnoId
            sumario.Save(UtilService.BuildBySubSonic(user, ip, 50))
        Next
    End Sub

    Private Sub GaranteOsModulosNasFaltas(moduloIdAntigo As Integer, moduloIdNovo As Integer, user As String, ip As String)
        Dim logSrv = New LogService(user, ip)
        Dim modulo = New MatrizModuloVocacional(moduloIdNovo)
        For Each falta As MatriculaFaltum In New MatriculaFaltumCollection().Where(MatriculaFaltum.Columns.Fk_MatrizModuloVocacional, moduloIdAntigo).Load()
            If (falta.IsNew) Then Continue For
            If Not pLinhasMatriculasVsNovas.ContainsKey(falta.Fk_LinhaMatricula) Then Continue For

            logSrv.SetLog(Of MatriculaFaltum)("746DF96F-7D49-4F56-AEF8-C42D38979541", falta)

            falta.Fk_MatrizModuloVocacional = moduloIdNovo
            falta.Fk_LinhaMatricula = pLinhasMatriculasVsNovas(falta.Fk_LinhaMatricula)
            falta.Save(UtilService.BuildBySubSonic(user, ip, 50))
        Next
    End Sub

    ''' <summary>
    ''' Returns one row per turn offer of the matrix. The column aliases must match the Matriz
    ''' property names for ExecuteTypedList to fill them.
    ''' </summary>
    Private Function ListarDetalhesMatriz(matrizId As Integer) As List(Of Matriz)
        Return DB.Select(MatrizCurricular.Fk_DisciplinaColumn.QualifiedName & " DisciplinaId",
                           OfertaTurno.NumeroColumn.QualifiedName & " Turno",
                           OfertaTurno.Pk_OfertaTurnoColumn.QualifiedName & " OfertaTurnoId",
                           OfertaCurricular.Fk_TurmaColumn.QualifiedName & " TurmaId").
            From(MatrizCurricular.Schema).
            InnerJoin(OfertaCurricular.Fk_MatrizCurricularColumn, MatrizCurricular.Pk_MatrizCurricularColumn).
            InnerJoin(OfertaTurno.Fk_OfertaCurricularColumn, OfertaCurricular.Pk_OfertaCurricularColumn).
            Where(MatrizCurricular.Columns.Pk_MatrizCurricular).IsEqualTo(matrizId).
            ExecuteTypedList(Of Matriz)()
    End Function

    ''' <summary>
    ''' Plain carrier for ListarDetalhesMatriz rows, used only to match summaries between the old
    ''' and new matrices.
    ''' </summary>
    Private Class Matriz
        Property DisciplinaId As Integer
        Property OfertaTurnoId As Integer
        Property Turno As Integer
        Property TurmaId As Integer
    End Class

End Class
