' Plain data holder for a Telerik report's header values and its list of names, with the report
' identifier preset and the other text fields left for the caller to set.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports System.Collections.Generic

Namespace Relatorios.Alunos.EB136

    Public Class Formula

#Region "Report Design"

        ''' <summary>
        ''' Defaults to "EB136" but stays writable, so a caller can replace it.
        ''' </summary>
        Public Property IDRelatorio As String = "EB136"
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property Data As String
        Public Property DiretorTurma As String

        'Param report
        Public Property ListaNomesEEs As List(Of String) = New List(Of String)


#End Region

    End Class

End Namespace
