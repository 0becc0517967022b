Imports MilaLia.Core.Extensions.Data

''' <summary>
''' Subreport of assessment parameters, one line each with its mark.
''' </summary>
Partial Public Class ParametroAvaliacao
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Class Formula
        Public Property Parametro As String
        Public Property Nota As String
    End Class

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class
