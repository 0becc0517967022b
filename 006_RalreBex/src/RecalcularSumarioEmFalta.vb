' Counts, per teacher, the summary events reported missing for the active school year and stores
' the counts as a serialized list keyed by that year. Any exception is logged under Description
' and not rethrown.
Imports GalmelioDal.DALIDENT
Imports GalmelioDal.Dashboard
Imports MilaLia.Core.Shared
Imports GalmelioServices
Imports LogService = GalmelioServices.EnsinoBasico.LogService
Imports SumariosService = GalmelioServices.GLOBAL_.SumariosService

Public Class RecalcularSumarioEmFalta
    ReadOnly Property Application As AppItem
        Get
            Return AppItem.SISTEMA
        End Get
    End Property

    ReadOnly Property Description As String
        Get
            Return "Recalcular sumários em falta"
        End Get
    End Property

    Public Sub Run()
        Try
            Dim ano As New AnoLectivo(AnoLectivo.Columns.Activo, 1)
            ' The end date is the earlier of now and 30 August 23:59:59 of the following year. For
            ' Ano 2023, a run in October 2024 stops at 30/08/2024, and a run in March 2024 stops
            ' at the current time.
            Dim dataFim = {Now, New Date(ano.Ano + 1, 8, 30, 23, 59, 59)}.Min()
            Dim lista = New SumariosService().GetEventosEmFalta(ano.P1DataInicio, dataFim, ano.Ano, 0)
            ' The Key fields make Distinct compare the anonymous objects by ProfessorId and
            ' Professor, giving one entry per pair.
            Dim listaDeProfessores = lista.Select(Function(l) New With {
                Key l.ProfessorId,
                Key l.Professor
            }).Distinct()

            Dim serial As New List(Of SumariosEmFalta)
            For Each professor In listaDeProfessores
                ' Counts by ProfessorId only, scanning the whole list once per teacher.
                Dim count = lista.FindAll(Function(x) x.ProfessorId = professor.ProfessorId).Count
                serial.Add(New SumariosEmFalta() With {
                    .idProfessor = professor.ProfessorId,
                    .professor = professor.Professor,
                    .numSumariosEmFalta = count
                })

            Next

            NewModelPersistence.SerializeModel(Of List(Of SumariosEmFalta))(serial, SumariosEmFalta.GenerateSumarioEmFaltaKey(ano.Ano))

        Catch ex As Exception
            Dim j As New LogService(Me.Description, "")
            j.SetLog(ex.ToString)
        End Try
    End Sub

    ReadOnly Property TaskName As String
        Get
            Return "Recalcular sumários em falta"
        End Get
    End Property
End Class
