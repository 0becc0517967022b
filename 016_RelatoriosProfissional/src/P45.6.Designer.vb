Partial Public Class P45
    Inherits Telerik.Reporting.Report

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of Formula)(source))
    End Sub

    Public Class Construtor
        Public Property Stm As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String
        Public Property Jan As String
        Public Property Fev As String
        Public Property Abr As String
        Public Property Mar As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String
        Public Property AnoLetivo As String
        Public Property NomeCargo As String
        Public Property NomeMod As String

    End Class

    Public Class Formula
        Public Property Nome As String
        Public Property Turma As String
        Public Property T1 As Double
        Public Property T2 As Double
        Public Property T3 As Double
        Public Property T4 As Double
        Public Property T5 As Double
        Public Property T6 As Double
        Public Property T7 As Double
        Public Property T8 As Double
        Public Property T9 As Double
        Public Property T10 As Double
        Public Property T11 As Double
        Public Property T12 As Double
        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double
        Public Property TTotal As Double
        Public Property HTotal As Double
    End Class
End Class
