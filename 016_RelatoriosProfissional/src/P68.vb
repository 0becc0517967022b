' Fills a report's header text boxes from a Construtor when the report is built, and binds its
' rows through AddSource. Rows come either as Formula objects or as a DataTable converted into
' them.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P68

    ''' <summary>
    ''' Row type bound as the report's data source; every field except NumProcesso is a string.
    ''' </summary>
    Public Class Formula
        Public Property NumProcesso As Int32
        Public Property Nome As String
        Public Property NumBI As String
        Public Property NumNIF As String
        Public Property NumNIB As String
        Public Property NumSS As String
        Public Property NumUtente As String
        Public Property DataNascimento As String
    End Class

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class

    Public Sub New(ByVal dados As P68.Construtor)

        ' Runs before the text boxes below are assigned, because it creates them.
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = "Ano Letivo {0}".FormatWith(dados.AnoLetivo)
        ' For example, NomeCurso "X" and AnoInicioFim "Y" give "X - Y".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeMod.Value = dados.NomeMod
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Maps the table's rows to Formula and hands them to the other overload, so both inputs
        ' bind the same way.
        AddSource(source.ToTypedList(Of Formula))
    End Sub
End Class
