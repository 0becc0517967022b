Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB032
    Inherits Telerik.Reporting.Report


    Public Class Construtor
        Public Property IDRelatorio() As String = "EB032"
        Public Property Escola As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property MostraDataImpressao As Boolean = True
    End Class

    ''' <summary>
    ''' Property names must match the layout's Fields expressions; rows are grouped by Disciplina,
    ''' with a page break before each group.
    ''' </summary>
    Public Class Formula
        Public Property Disciplina As String
        Public Property Data() As String
        Public Property NumSumario As String
        Public Property Tempo As String
        Public Property TextoSumario As String
        Public Property FaltasAluno As String

        Public Property Docente As String
        Public Property ProfessorFaltou As Boolean
        Public Property Turno As String
    End Class

    'Tendo em conta que a marcação do Sumário, n suas frequências, pode ou não ir para a utente,
    'ao contrário do BO ListaPlanificacao, que sempre tinha um escolhido, aqui não vamos criar um objeto correspondente,
    'apenas o objeto formula retornado da BL d aplanificação!!!!

    Public Sub New(dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        ' School year and class name share one box, on two lines.
        Me.txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, vbNewLine, dados.NomeTurma)

        Me.txtEscola.Value = dados.Escola

        txtIDRelatorio.Value = dados.IDRelatorio
        txtImpressoSoData.Visible = dados.MostraDataImpressao

    End Sub

    Private Property ListaSource As New List(Of Formula)

    Public Sub AddSource(source As Formula)
        ListaSource.Add(source)
    End Sub

    Public Sub SetToReport()
        ' Replaces the designer's ObjectDataSource1 binding with the collected rows; call it after
        ' the AddSource calls.
        Me.DataSource = ListaSource
    End Sub

End Class
End Namespace
