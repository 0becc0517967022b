' Measures how far the active school year's planned lessons have been delivered, first for the
' whole school and then per teacher, and saves each result as a dashboard model under a key built
' from the year. Run reads planned-lesson sums per class offering and per class and turns them
' into a total and into per-term date filters. It then counts matching lesson summaries and
' justified absences for the September-to-August year, stores the ratios and calls
' CalcProfessores, which repeats these steps per teacher. When the school uses semesters from this
' year on, planned totals come from CalculadorDePrevistasSemestre and no date filter is built. The
' queries address their databases through the BdItem connections that SetupDataConnections
' registers.
Imports GalmelioDal
Imports GalmelioDal.DALIDENT
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Collections
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.[Shared]
Imports GalmelioServices
Imports GalmelioServices.EnsinoBasico
Imports GalmelioServices.Semestres
Imports SubSonic

''' <summary>
''' Scheduled task that recomputes the planned-lesson fulfilment figures read by the dashboard.
''' </summary>
Public Class RecalcularCumprimentoDasPrevistas
    Implements [Shared].ITaskGalmelio

    ''' <summary>
    ''' Identifies the application this task belongs to. Valor2 is also the BdItem that holds the
    ''' class and summary tables queried below.
    ''' </summary>
    Public ReadOnly Property Application() As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.Valor2
        End Get
    End Property

    ''' <summary>
    ''' Also serves as the source name for LogService entries in both catch blocks.
    ''' </summary>
    Public ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Recalcular cumprimento das previstas"
        End Get
    End Property
    

''' <summary>
''' Computes the whole-school figure, then always moves on to the per-teacher figures, unless it
''' leaves early because no planned lessons exist.
''' </summary>
Public Sub Run() Implements ITaskGalmelio.Run

        Try


            ' Loads the year flagged Activo = 1. Its Ano filters every query, and its three term
            ' date ranges bound the summary count.
            Dim _AnoL As New AnoLectivo(AnoLectivo.Columns.Activo, 1)
            Dim anoInt = _AnoL.Ano

            ' Gives one row per class offering of the year, with planned lessons summed separately
            ' for each of the three terms.
            Dim _dt As DataTable = SQL.Q(BdItem.Valor2, "select pk_ofertaturno, sum(M_OfertaTurno.previstas1p) P1,sum(M_OfertaTurno.previstas2p) P2,sum(M_OfertaTurno.previstas3p) P3 from m_turma join M_OfertaCurricular on PK_Turma = FK_Turma join M_OfertaTurno on PK_OfertaCurricular = FK_OfertaCurricular where AnoLectivo = " & anoInt & " group by PK_OfertaTurno", SQL.EmptyParam)
            ' Gives the same three term sums held directly on each class row, so one row per
            ' class.
            Dim _dt2 As DataTable = SQL.Q(BdItem.Valor2, "select pk_turma, sum(previstas1p)P1, sum(previstas2p)P2, sum(previstas3p)P3 from m_turma where AnoLectivo = " & anoInt & " group by pk_turma", SQL.EmptyParam)


            ' Exit Sub leaves the whole method, so CalcProfessores is not reached either when the
            ' year has no offerings and no classes.
            If _dt.Rows.Count = 0 And _dt2.Rows.Count = 0 Then
                Exit Sub
            End If

            Dim previstas As Integer = 0
            Dim p1OfertTurno As New List(Of Integer)
            Dim p2OfertTurno As New List(Of Integer)
            Dim p3OfertTurno As New List(Of Integer)
            Dim p1Turma As New List(Of Integer)
            Dim p2Turma As New List(Of Integer)
            Dim p3Turma As New List(Of Integer)

            Dim wherecondicoes As New List(Of String)

            Dim e = New Escola(1)
            ' Semester mode applies only when the school enables it and the active year is at or
            ' after the first semester year.
            Dim usarSemestres As Boolean = e.UsaSemestres AndAlso e.AnoInicialSemestres <= anoInt

            If usarSemestres Then

                ' Each class adds the numero of every momento across all of its subjects.
                ' wherecondicoes stays empty, so the lesson count later covers the whole year with
                ' no term windows.
                For Each turmaId In _dt2.Distinct("pk_turma")

                    Dim listaPrevistasPorDisciplina = CalculadorDePrevistasSemestre.GetListaDisciplinasTurma(turmaId)

                    If listaPrevistasPorDisciplina Is Nothing OrElse Not listaPrevistasPorDisciplina.Any() Then Continue For

                    previstas += listaPrevistasPorDisciplina.SelectMany(Function(x) x.momentos).Sum(Function(x) x.numero)

                Next

            Else

                Dim p1Dinicio = _AnoL.P1DataInicio
                Dim p1Dfim = _AnoL.P1DataFim
                Dim p2Dinicio = _AnoL.P2DataInicio
                Dim p2Dfim = _AnoL.P2DataFim
                Dim p3Dinicio = _AnoL.P3DataInicio
                Dim p3Dfim = _AnoL.P3DataFim

                ' Example: a row with P1 = 4, P2 = 0, P3 = 2 adds 6 to previstas and puts its id
                ' into the term-1 and term-3 lists only.
                For Each _row As DataRow In _dt.Rows
                    Dim idOfertaTurno = _row.Try("pk_ofertaturno", 0)

                    Dim P1 = _row.Try("P1", 0)
                    Dim P2 = _row.Try("P2", 0)
                    Dim P3 = _row.Try("P3", 0)

                    previstas += P1 + P2 + P3

                    ' An id joins a term's list only when it plans lessons in that term, so its
                    ' lessons are counted only inside that term's dates.
                    If P1 > 0 Then
                        p1OfertTurno.Add(idOfertaTurno)
                    End If
                    If P2 > 0 Then
                        p2OfertTurno.Add(idOfertaTurno)
                    End If
                    If P3 > 0 Then
                        p3OfertTurno.Add(idOfertaTurno)
                    End If
                Next

                ' Class rows feed previstas the same way, but their ids filter summaries through
                ' fk_turma instead of fk_ofertaturno.
                For Each _row As DataRow In _dt2.Rows
                    Dim idTurma = _row.Try("pk_turma", 0)

                    Dim P1 = _row.Try("P1", 0)
                    Dim P2 = _row.Try("P2", 0)
                    Dim P3 = _row.Try("P3", 0)

                    previstas += P1 + P2 + P3

                    If P1 > 0 Then
                        p1Turma.Add(idTurma)
                    End If
                    If P2 > 0 Then
                        p2Turma.Add(idTurma)
                    End If
                    If P3 > 0 Then
                        p3Turma.Add(idTurma)
                    End If
                Next

                ' Example: offerings 10 and 11 with term-1 plans give "(fk_ofertaturno in (10,11)
                ' and datasumario between <P1 start> and <P1 end>)".
                If p1OfertTurno.Count > 0 Then
                    wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p1OfertTurno) & ") and datasumario between '" & p1Dinicio.ToSqlDate & "' and '" & p1Dfim.ToSqlDate & "') ")
                End If
                If p2OfertTurno.Count > 0 Then
                    wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p2OfertTurno) & ") and datasumario between '" & p2Dinicio.ToSqlDate & "' and '" & p2Dfim.ToSqlDate & "') ")
                End If
                If p3OfertTurno.Count > 0 Then
                    wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p3OfertTurno) & ") and datasumario between '" & p3Dinicio.ToSqlDate & "' and '" & p3Dfim.ToSqlDate & "') ")
                End If


                If p1Turma.Count > 0 Then
                    wherecondicoes.Add("(fk_turma in (" & String.Join(",", p1Turma) & ") and datasumario between '" & p1Dinicio.ToSqlDate & "' and '" & p1Dfim.ToSqlDate & "') ")
                End If
                If p2Turma.Count > 0 Then
                    wherecondicoes.Add("(fk_turma in (" & String.Join(",", p2Turma) & ") and datasumario between '" & p2Dinicio.ToSqlDate & "' and '" & p2Dfim.ToSqlDate & "') ")
                End If
                If p3Turma.Count > 0 Then
                    wherecondicoes.Add("(fk_turma in (" & String.Join(",", p3Turma) & ") and datasumario between '" & p3Dinicio.ToSqlDate & "' and '" & p3Dfim.ToSqlDate & "') ")
                End If

            End If


            Dim where As String = ""

            ' The conditions are joined with " or ", so a summary counts if it matches any term
            ' window. With no conditions, as in semester mode, the filter is omitted.
            If wherecondicoes IsNot Nothing AndAlso wherecondicoes.Any() Then
                where = " and (" & String.Join(" or ", wherecondicoes) & ")"
            End If

            ' Counts summaries of the year that have a class, a subject and an offering, and whose
            ' three substitution keys are all 0. The optional term filter is appended at the end.
            Dim _dtAulas As DataTable = SQL.Q(BdItem.Valor2, "select count(PK_ProfessorSumario) Aulas from P_ProfessorSumario join m_turma on FK_Turma = PK_Turma where FK_Turma <> 0 and FK_Disciplina <> 0 and FK_OfertaTurno <> 0 and FK_ProfessorQueFoiSubstituido = 0 and FK_DisciplinaQueFoiSubstituida=0 and FK_OfertaTurnoDiscSubstituida = 0 and AnoLectivo = " & anoInt & where, SQL.EmptyParam)
            ' Counts absences of every teacher in the Valor9 database from 1 September to 31
            ' August. Example: anoInt = 2023 gives '20230901' to '20240831'. FirstCell yields 0
            ' when no value comes back.
            Dim justificados As Integer = DataTables.FirstCell(Of Integer)(SQL.Q(BdItem.Valor9, "SELECT count(PK_ProfessorFalta) FROM P_ProfessorFalta where Aplicacao = 'GalmelioAlunos' and dia between '" & anoInt & "0901' and '" & (anoInt + 1) & "0831'", SQL.EmptyParam), 0)

            ' Number of lessons given, with 0 as the default when the count table yields no value.
            Dim realizadas As Integer = DataTables.FirstCell(Of Integer)(_dtAulas, 0)

            'PERCENTAGEM PARA O BARRAS
            Dim cumprimentoDePrevistas As New Dictionary(Of String, Double)
            ' Example: realizadas = 45 and previstas = 60 give 4500 / 60 = 75.00. realizadas * 100
            ' is integer arithmetic.
            cumprimentoDePrevistas("%") = Math.Round(((realizadas * 100) / previstas), 2, MidpointRounding.AwayFromZero)

            'PERCENTAGEM PARA A LINHA
            Dim percentagemRedLine As Double = Math.Round(((justificados * 100) / previstas), 0, MidpointRounding.AwayFromZero)
            ' VB's / on integers yields a Double, so previstas = 0 gives Infinity, or NaN when
            ' justificados is also 0, instead of an exception. Math.Round passes both through, and
            ' 0 is stored in their place.
            If Double.IsInfinity(percentagemRedLine) Then percentagemRedLine = 0
            ' This completes the zero-plan guard for the red line.
            If Double.IsNaN(percentagemRedLine) Then percentagemRedLine = 0

            Dim cumprimentoDePrevistasMesainclusive As New Dictionary(Of String, Double)
            ' Same ratio as the bar value, but this copy is the one that gets the zero guard and
            ' is put into the saved model.
            cumprimentoDePrevistasMesainclusive("%") = Math.Round(((realizadas * 100) / previstas), 2, MidpointRounding.AwayFromZero)
            ' Example: realizadas = 0 and previstas = 0 give NaN, which is stored as 0.
            If Double.IsInfinity(cumprimentoDePrevistasMesainclusive("%")) OrElse Double.IsNaN(cumprimentoDePrevistasMesainclusive("%")) Then cumprimentoDePrevistasMesainclusive("%") = 0

            ' The dashboard model takes the run time, the whole-number red line and the guarded
            ' percentage dictionary.
            Dim model As New Dashboard.CumprimentoDePrevistas()
            model.data = Now
            model.percentagemRedLine = percentagemRedLine
            model.dataSource = cumprimentoDePrevistasMesainclusive

            ' Saved under a key derived from the active year. CalcProfessores saves its own result
            ' under a key produced by the teacher model's key generator.
            NewModelPersistence.SerializeModel(model, Dashboard.CumprimentoDePrevistas.GenerateCumprimentosDePrevistasKey(_AnoL.Ano))

        Catch ex As Exception
            ' Only the whole-school stage is lost on failure. Execution continues past the Try to
            ' the per-teacher stage.
            Dim _log = New LogService(Description, "")
            _log.SetLog(ex.ToString())
        End Try


        ' Runs whenever the Try block ends, whether it succeeded or logged an exception.
        CalcProfessores()

    End Sub

    ''' <summary>
    ''' Typed row for both per-teacher queries. Their column aliases Id, P1, P2, P3 and IdProfessor
    ''' match these property names for ToTypedList.
    ''' </summary>
    Private Class Previstas
        Public Property Id As Integer
        Public Property P1 As Integer
        Public Property P2 As Integer
        Public Property P3 As Integer
        Public Property IdProfessor As Integer
    End Class

    ''' <summary>
    ''' Builds one fulfilment entry per teacher who has planned lessons and saves them all together
    ''' as a single dictionary keyed by teacher id.
    ''' </summary>
    Private Sub CalcProfessores()
        Try

            ' Takes every teacher id in the Professor table, whatever the year. The year
            ' restriction comes from the queries below.
            Dim listaProfessores = DataTables.Distinct(DB.Select(Professor.Columns.Pk_Professor).From(Professor.Schema).ExecuteDataSet().Tables(0), Professor.Columns.Pk_Professor)

            ' With no teachers, nothing is saved and the earlier per-teacher result is left as it
            ' was.
            If listaProfessores Is Nothing OrElse Not listaProfessores.Any() Then Exit Sub

            Dim _AnoL As New AnoLectivo(AnoLectivo.Columns.Activo, 1)
            Dim anoInt = _AnoL.Ano

            Dim p1Dinicio = _AnoL.P1DataInicio
            Dim p1Dfim = _AnoL.P1DataFim
            Dim p2Dinicio = _AnoL.P2DataInicio
            Dim p2Dfim = _AnoL.P2DataFim
            Dim p3Dinicio = _AnoL.P3DataInicio
            Dim p3Dfim = _AnoL.P3DataFim

            Dim cumprimentoPorProfessor As New Dictionary(Of Integer, Dashboard.CumprimentoDePrevistasProfessor)


            Dim e = New Escola(1)
            Dim usarSemestres As Boolean = e.UsaSemestres AndAlso e.AnoInicialSemestres <= anoInt

            ' The comma-separated ids go into the IN clauses of both queries below.
            Dim idsProfessores As String = String.Join(", ", listaProfessores)

            ' Gives one row per offering and teacher taking part in it through M_OfertaProfessor,
            ' grouped into a list per teacher id.
            Dim previstasPorProfessor As Dictionary(Of Integer, List(Of Previstas)) = DataTables.ToTypedList(Of Previstas)(SQL.Q(BdItem.Valor2, "select pk_ofertaturno Id, sum(M_OfertaTurno.previstas1p) P1,sum(M_OfertaTurno.previstas2p) P2,sum(M_OfertaTurno.previstas3p) P3, FK_Professor IdProfessor from m_turma join M_OfertaCurricular on PK_Turma = FK_Turma join M_OfertaTurno on PK_OfertaCurricular = FK_OfertaCurricular join M_OfertaProfessor on PK_OfertaTurno = FK_OfertaTurno where AnoLectivo = " & anoInt & " and FK_Professor IN (" & idsProfessores & ") group by PK_OfertaTurno, FK_Professor", SQL.EmptyParam)).GroupBy(Function(x) x.IdProfessor).ToDictionary(Function(x) x.Key, Function(v) v.ToList())

            ' Gives one row per class of the year, tagged with its director-of-class teacher. This
            ' table also feeds the semester cache.
            Dim _dtTurmas As DataTable = SQL.Q(BdItem.Valor2, "select pk_turma Id, sum(previstas1p)P1, sum(previstas2p)P2, sum(previstas3p)P3, FK_ProfessorDirectorTurma IdProfessor from m_turma where AnoLectivo = " & anoInt & " and FK_ProfessorDirectorTurma IN (" & idsProfessores & ") group by pk_turma, FK_ProfessorDirectorTurma", SQL.EmptyParam)
            Dim previstasPorDirectorTurma As Dictionary(Of Integer, List(Of Previstas)) = DataTables.ToTypedList(Of Previstas)(_dtTurmas).GroupBy(Function(x) x.IdProfessor).ToDictionary(Function(x) x.Key, Function(v) v.ToList())

            ' Each class's semester list is fetched once here and reused in the teacher loop.
            ' Classes with an empty or null list are left out of the cache and skipped there.
            Dim previstasCache As New Dictionary(Of Integer, List(Of Semestres.CalculadorDePrevistasSemestre.Prevista))

            ' The cache covers only classes that have a director from the teacher list, which are
            ' the only classes the semester loop reads.
            Dim turmasUnicas = DataTables.Distinct(_dtTurmas, "Id")


            If turmasUnicas IsNot Nothing AndAlso turmasUnicas.Any() Then

                For Each turmaId In turmasUnicas

                    Dim listaPrevistasPorDisciplina As List(Of Semestres.CalculadorDePrevistasSemestre.Prevista) = CalculadorDePrevistasSemestre.GetListaDisciplinasTurma(turmaId)

                    If listaPrevistasPorDisciplina Is Nothing OrElse Not listaPrevistasPorDisciplina.Any() Then Continue For

                    previstasCache(turmaId) = listaPrevistasPorDisciplina
                Next

            End If


            For Each idProfessor As Integer In listaProfessores

                ' A teacher missing from either dictionary gets an empty list instead of a failed
                ' lookup.
                Dim previstasNasOfertas = previstasPorProfessor.Try(idProfessor, New List(Of Previstas))
                Dim previstasNasTurmas = previstasPorDirectorTurma.Try(idProfessor, New List(Of Previstas))

                ' Teachers with neither offerings nor directed classes get no entry in the saved
                ' dictionary.
                If (previstasNasOfertas.Count = 0 And previstasNasTurmas.Count = 0) Then
                    Continue For
                End If

                Dim previstas As Integer = 0
                Dim p1OfertTurno As New List(Of Integer)
                Dim p2OfertTurno As New List(Of Integer)
                Dim p3OfertTurno As New List(Of Integer)
                Dim p1Turma As New List(Of Integer)
                Dim p2Turma As New List(Of Integer)
                Dim p3Turma As New List(Of Integer)

                Dim wherecondicoes As New List(Of String)


                ' This uses the same semester switch as Run.
                If usarSemestres Then

                    ' In semester mode, only classes the teacher directs add planned lessons.
                    ' Offerings taught add nothing, and no term filter is built.
                    For Each turmaId In previstasNasTurmas.Select(Function(x) x.Id)
                        If Not previstasCache.ContainsKey(turmaId) Then
                            Continue For
                        End If

                        Dim listaPrevistasPorDisciplina As List(Of Semestres.CalculadorDePrevistasSemestre.Prevista) = previstasCache(turmaId)

                        previstas += listaPrevistasPorDisciplina.SelectMany(Function(x) x.momentos).Sum(Function(x) x.numero)

                    Next

                Else

                    ' Outside semester mode, offerings and directed classes add term sums and
                    ' build term filters exactly as in Run, limited to this teacher's rows.
                    For Each _row In previstasNasOfertas

                        previstas += _row.P1 + _row.P2 + _row.P3

                        If _row.P1 > 0 Then
                            p1OfertTurno.Add(_row.Id)
                        End If
                        If _row.P2 > 0 Then
                            p2OfertTurno.Add(_row.Id)
                        End If
                        If _row.P3 > 0 Then
                            p3OfertTurno.Add(_row.Id)
                        End If
                    Next

                    For Each _row In previstasNasTurmas

                        previstas += _row.P1 + _row.P2 + _row.P3

                        If _row.P1 > 0 Then
                            p1Turma.Add(_row.Id)
                        End If
                        If _row.P2 > 0 Then
                            p2Turma.Add(_row.Id)
                        End If
                        If _row.P3 > 0 Then
                            p3Turma.Add(_row.Id)
                        End If
                    Next

                    If p1OfertTurno.Count > 0 Then
                        wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p1OfertTurno) & ") and datasumario between '" & p1Dinicio.ToSqlDate & "' and '" & p1Dfim.ToSqlDate & "') ")
                    End If
                    If p2OfertTurno.Count > 0 Then
                        wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p2OfertTurno) & ") and datasumario between '" & p2Dinicio.ToSqlDate & "' and '" & p2Dfim.ToSqlDate & "') ")
                    End If
                    If p3OfertTurno.Count > 0 Then
                        wherecondicoes.Add("(fk_ofertaturno in (" & String.Join(",", p3OfertTurno) & ") and datasumario between '" & p3Dinicio.ToSqlDate & "' and '" & p3Dfim.ToSqlDate & "') ")
                    End If

                    If p1Turma.Count > 0 Then
                        wherecondicoes.Add("(fk_turma in (" & String.Join(",", p1Turma) & ") and datasumario between '" & p1Dinicio.ToSqlDate & "' and '" & p1Dfim.ToSqlDate & "') ")
                    End If
                    If p2Turma.Count > 0 Then
                        wherecondicoes.Add("(fk_turma in (" & String.Join(",", p2Turma) & ") and datasumario between '" & p2Dinicio.ToSqlDate & "' and '" & p2Dfim.ToSqlDate & "') ")
                    End If
                    If p3Turma.Count > 0 Then
                        wherecondicoes.Add("(fk_turma in (" & String.Join(",", p3Turma) & ") and datasumario between '" & p3Dinicio.ToSqlDate & "' and '" & p3Dfim.ToSqlDate & "') ")
                    End If

                    ' If no term has a positive plan, the teacher is skipped. Semester mode has no
                    ' such check, so it can store an entry whose plan is 0.
                    If Not wherecondicoes.Any() Then
                        Continue For
                    End If

                End If


                Dim where As String = ""

                If wherecondicoes IsNot Nothing AndAlso wherecondicoes.Any() Then
                    where = " and (" & String.Join(" or ", wherecondicoes) & ")"
                End If

                ' The join on P_ProfessorPresenteSumario counts only summaries where this teacher
                ' is recorded as present, on top of Run's filters.
                Dim _dtAulas As DataTable = SQL.Q(BdItem.Valor2, "select count(PK_ProfessorSumario) Aulas from P_ProfessorSumario join m_turma on FK_Turma = PK_Turma join P_ProfessorPresenteSumario p on PK_ProfessorSumario = FK_ProfessorSumario where FK_Turma <> 0 and FK_Disciplina <> 0 and FK_OfertaTurno <> 0 and FK_ProfessorQueFoiSubstituido = 0 and FK_DisciplinaQueFoiSubstituida=0 and FK_OfertaTurnoDiscSubstituida = 0 and AnoLectivo = " & anoInt & " and p.FK_Professor = " & idProfessor & where, SQL.EmptyParam)
                ' Only this teacher's absences in the same September-to-August window are counted.
                Dim justificados As Integer = DataTables.FirstCell(Of Integer)(SQL.Q(BdItem.Valor9, "SELECT count(PK_ProfessorFalta) FROM P_ProfessorFalta where FK_Professor = " & idProfessor & " and Aplicacao = 'GalmelioAlunos' and dia between '" & anoInt & "0901' and '" & (anoInt + 1) & "0831'", SQL.EmptyParam), 0)

                Dim realizadas As Integer = DataTables.FirstCell(Of Integer)(_dtAulas, 0)

                'PERCENTAGEM PARA O BARRAS
                Dim cumprimentoDePrevistas As New Dictionary(Of String, Double)
                cumprimentoDePrevistas("%") = Math.Round(((realizadas * 100) / previstas), 2, MidpointRounding.AwayFromZero)
                ' A zero plan gives Infinity or NaN, which is stored as 0 so the entry still
                ' saves.
                If Double.IsInfinity(cumprimentoDePrevistas("%")) OrElse Double.IsNaN(cumprimentoDePrevistas("%")) Then cumprimentoDePrevistas("%") = 0

                'PERCENTAGEM PARA A LINHA
                Dim percentagemRedLine As Double = Math.Round(((justificados * 100) / previstas), 0, MidpointRounding.AwayFromZero)
                If Double.IsInfinity(percentagemRedLine) Then percentagemRedLine = 0
                If Double.IsNaN(percentagemRedLine) Then percentagemRedLine = 0

                ' An id seen twice is simply overwritten, but listaProfessores holds distinct ids.
                ' The model's percentage property is named dSource here, not dataSource as in Run.
                cumprimentoPorProfessor(idProfessor) = New Dashboard.CumprimentoDePrevistasProfessor() With {.data = Now, .percentagemRedLine = percentagemRedLine, .dSource = cumprimentoDePrevistas}

            Next

            ' There is one save after the loop, so an exception for any teacher stops the whole
            ' stage and nothing is saved.
            NewModelPersistence.SerializeModel(cumprimentoPorProfessor, Dashboard.CumprimentoDePrevistasProfessor.GenerateCumprimentosDePrevistasKey(_AnoL.Ano))

        Catch ex As Exception
            Dim _log = New LogService(Description, "")
            _log.SetLog(ex.ToString())
        End Try
    End Sub
    
    ''' <summary>
    ''' Each BdItem is registered twice: once as a SubSonic provider default, for entity loads such
    ''' as AnoLectivo, Escola and Professor, and once for SQL.Q.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections
        ' Each connections(...) lookup throws KeyNotFoundException if the host leaves that BdItem
        ' out, so all ten keys must be supplied.
        SubSonicHelper.Provider.SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.Valor2))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.Valor9))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections(BdItem.Valor5))
        SubSonicHelper.Provider.SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections(BdItem.Valor6))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.Valor11))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections(BdItem.Valor10))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections(BdItem.Valor3))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections(BdItem.Valor1))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections(BdItem.Valor14))
        SubSonicHelper.Provider.SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections(BdItem.Valor4))

        ' Run and CalcProfessores query through Valor2 for classes and summaries and through
        ' Valor9 for teacher absences.
        SQL.SetConnectionString(BdItem.Valor2, connections(BdItem.Valor2))
        SQL.SetConnectionString(BdItem.Valor9, connections(BdItem.Valor9))
        SQL.SetConnectionString(BdItem.Valor5, connections(BdItem.Valor5))
        SQL.SetConnectionString(BdItem.Valor6, connections(BdItem.Valor6))
        SQL.SetConnectionString(BdItem.Valor11, connections(BdItem.Valor11))
        SQL.SetConnectionString(BdItem.Valor10, connections(BdItem.Valor10))
        SQL.SetConnectionString(BdItem.Valor3, connections(BdItem.Valor3))
        SQL.SetConnectionString(BdItem.Valor1, connections(BdItem.Valor1))
        SQL.SetConnectionString(BdItem.Valor14, connections(BdItem.Valor14))
        SQL.SetConnectionString(BdItem.Valor4, connections(BdItem.Valor4))

    End Sub

    ''' <summary>
    ''' Returns the same text as Description.
    ''' </summary>
    Public ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Recalcular cumprimento das previstas"
        End Get
    End Property
End Class
