Imports MilaLia.Core.Extensions.Data

''' <summary>
''' The matters discussed and decided at the meeting, one numbered item a line.
''' </summary>
Partial Public Class AssuntosTratadosDeliberados
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Class Formula
        Public Property Numeracao As Integer
        Public Property Assunto As String
    End Class

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class
