' Builds one Formula row per AddReuniao call, copying each turma into numbered
' AnoTurma/SiglaEscola properties by reflection; SetToReport then binds the accumulated rows as
' the report's data source.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Collections
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace P171
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report


    ''' <summary>
    ''' Rows accumulate in call order.
    ''' </summary>
    Private Source As New List(Of Formula)

    Public Sub AddReuniao(ByVal numeroBloco As String, ByVal data As String, ByVal hora As String, ByVal listaTurma As List(Of TurmaEscola))


        Dim formula As New Formula()
        formula.Hora = hora
        formula.Dia = data
        formula.NomeBloco = numeroBloco
        ' Numbering starts at 1: the third turma fills AnoTurma3 and SiglaEscola3.
        Dim i As Integer = 1
        Dim prefixo As String = "AnoTurma"
        Dim prefixo2 As String = "SiglaEscola"
        For Each turmaEscola As TurmaEscola In listaTurma

            Dim ano As String = prefixo & i
            Dim escola As String = prefixo2 & i
            ' Incrementing before the lookup keeps the numbering aligned with list position even
            ' when a slot is skipped.
            i = i + 1
            Dim aninfo As System.Reflection.PropertyInfo = PropertieInfos.Try(ano, Nothing)
            Dim escolaInfo As System.Reflection.PropertyInfo = PropertieInfos.Try(escola, Nothing)
            ' Turmas with no matching property pair are dropped without error.
            If aninfo Is Nothing OrElse escolaInfo Is Nothing Then
                Continue For
            End If
            aninfo.SetValue(formula, turmaEscola.Turma, Nothing)
            escolaInfo.SetValue(formula, turmaEscola.Escola, Nothing)
        Next
        Source.Add(formula)

    End Sub

    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub

    Private Property PropertieInfos As Dictionary(Of String, System.Reflection.PropertyInfo)

End Class

Public Class TurmaEscola

    Public Property Turma As String

    Public Property Escola As String

End Class
End Namespace
