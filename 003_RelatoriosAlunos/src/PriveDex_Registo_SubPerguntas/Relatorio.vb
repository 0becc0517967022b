Namespace Relatorios.Alunos.PriveDex_Registo_SubPerguntas
''' <summary>
''' The questionnaire answers of an occurrence record, one line per question in their order: its
''' section, question and answer.
''' </summary>
Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The only section this report adds, so each data row prints as one detail band holding the
    ''' four text boxes below.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtSeccaoQuestionario As Telerik.Reporting.TextBox
    Friend WithEvents txtSeccaoPergunta As Telerik.Reporting.TextBox
    Friend WithEvents txtPergunta As Telerik.Reporting.TextBox
    Friend WithEvents txtResposta As Telerik.Reporting.TextBox

    Public Sub New()
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        ' Each binding names its field in a string expression; renaming the row's property breaks
        ' the binding at render time, not at compile time.
        Me.txtSeccaoQuestionario = New Telerik.Reporting.TextBox With {.Name = "txtSeccaoQuestionario", .Value = "= Fields.SeccaoQuestionario"}
        Me.txtSeccaoPergunta = New Telerik.Reporting.TextBox With {.Name = "txtSeccaoPergunta", .Value = "= Fields.SeccaoPergunta"}
        Me.txtPergunta = New Telerik.Reporting.TextBox With {.Name = "txtPergunta", .Value = "= Fields.Pergunta"}
        Me.txtResposta = New Telerik.Reporting.TextBox With {.Name = "txtResposta", .Value = "= Fields.Resposta"}
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSeccaoQuestionario, Me.txtSeccaoPergunta, Me.txtPergunta, Me.txtResposta})
        Me.Items.Add(Me.detail)
        Me.Name = "Relatorio"
    End Sub

    ''' <summary>
    ''' OrderBy is a stable sort, so rows with equal Ordem keep their incoming order. ToList fixes
    ''' that order before the report reads it. A null list throws here.
    ''' </summary>
    Public Sub SetToReport(dados As List(Of Formula))
        DataSource = dados.OrderBy(Function(x) x.Ordem).ToList()
    End Sub
End Class
End Namespace
