' Builds a Telerik report that fills two header text boxes from a Construtor and gathers Formula
' rows through AddSource, which become the report's data only when SetToReport runs.
Namespace Relatorios.Alunos
Partial Public Class EB117
    Inherits Telerik.Reporting.Report


    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Me.txtDataDeXaY.Value = dados.DataDeXaY
        Me.txtIDRelatorio.Value = dados.IDRelatorio

        Utils.SetDadosComuns(Me)


    End Sub


    Public Class Construtor

        Public Property IDRelatorio As String
        Public Property DataDeXaY As String


    End Class

#Region "Source"

    ''' <summary>
    ''' Adds each element in order, so duplicate items become separate rows.
    ''' </summary>
    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each item1 As Formula In item
            AddSource(item1)
        Next
    End Sub

    Public Sub AddSource(ByVal source As Formula)
        ListaSource.Add(source)
    End Sub

    ''' <summary>
    ''' Call after the AddSource calls so the report binds the gathered rows.
    ''' </summary>
    Public Sub SetToReport()
        Me.DataSource = ListaSource
    End Sub

    Private Property ListaSource As New List(Of Formula)

    Public Class Formula

        Public Property Dia As String
        Public Property Tempo As String
        Public Property Cargo As String
        Public Property Professor As String

    End Class

#End Region
End Class
End Namespace
