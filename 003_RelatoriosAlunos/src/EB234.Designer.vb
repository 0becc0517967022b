Namespace Relatorios.Alunos
Partial Public Class EB234
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Friend WithEvents txtPrevistas As Telerik.Reporting.TextBox
    Friend WithEvents txtDadas As Telerik.Reporting.TextBox
    Friend WithEvents txtAssistidas As Telerik.Reporting.TextBox
    Friend WithEvents txtInjustificadas As Telerik.Reporting.TextBox
    Friend WithEvents txtJustificadas As Telerik.Reporting.TextBox
    Friend WithEvents txtMaterial As Telerik.Reporting.TextBox
    Friend WithEvents txtNota As Telerik.Reporting.TextBox
    Friend WithEvents txtAlinea As Telerik.Reporting.TextBox
    Friend WithEvents txtPerfilEspaco As Telerik.Reporting.TextBox
    Friend WithEvents listPerfilDominios As Telerik.Reporting.List
    Friend WithEvents panelPerfilDominio As Telerik.Reporting.Panel
    Friend WithEvents txtPerfilDominio As Telerik.Reporting.TextBox
    Friend WithEvents listPerfilParametros As Telerik.Reporting.List
    Friend WithEvents panelPerfilParametro As Telerik.Reporting.Panel
    Friend WithEvents txtPerfilParametro As Telerik.Reporting.TextBox
    Friend WithEvents txtPerfilNota As Telerik.Reporting.TextBox
    Friend WithEvents htmlPerfilSintese As Telerik.Reporting.HtmlTextBox
    Friend WithEvents panelLinhaDisciplina As Telerik.Reporting.Panel
    Friend WithEvents lblAvaliacaoCurricular As Telerik.Reporting.TextBox
    Friend WithEvents lblDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents lblAulasGrp As Telerik.Reporting.TextBox
    Friend WithEvents lblFaltasGrp As Telerik.Reporting.TextBox
    Friend WithEvents lblAvaliacaoGrp As Telerik.Reporting.TextBox
    Friend WithEvents lblPrevistas As Telerik.Reporting.TextBox
    Friend WithEvents lblDadas As Telerik.Reporting.TextBox
    Friend WithEvents lblAssistidas As Telerik.Reporting.TextBox
    Friend WithEvents lblInjustificadas As Telerik.Reporting.TextBox
    Friend WithEvents lblJustificadas As Telerik.Reporting.TextBox
    Friend WithEvents lblMaterial As Telerik.Reporting.TextBox
    Friend WithEvents lblNota As Telerik.Reporting.TextBox
    Friend WithEvents lblAlinea As Telerik.Reporting.TextBox
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Group3 As Telerik.Reporting.Group
    Friend WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    Private WithEvents txtTituloRelatorio As Telerik.Reporting.TextBox
    Private WithEvents lblAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents lblCursoRotulo As Telerik.Reporting.TextBox
    Private WithEvents txtCicloEnsino As Telerik.Reporting.TextBox
    Private WithEvents lblTurmaRotulo As Telerik.Reporting.TextBox
    Private WithEvents lblAlunoRotulo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents lblNumeroRotulo As Telerik.Reporting.TextBox
    Private WithEvents txtNumeroAluno As Telerik.Reporting.TextBox
    Private WithEvents pbFotoAluno As Telerik.Reporting.PictureBox
    Friend WithEvents AtividadesPeriodo1 As Relatorios.Alunos.AtividadesPeriodo
    Friend WithEvents SubReportAtividades As Telerik.Reporting.SubReport
    Private WithEvents txtAnoLetivoPeriodo As Telerik.Reporting.TextBox
    Private WithEvents txtTransita As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents ParametroAvaliacao1 As Relatorios.Alunos.ParametroAvaliacao
    Private WithEvents HtmlTextBoxObservacoesGlobais As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBoxMedidasApoio As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtTurma As Telerik.Reporting.HtmlTextBox
    Private WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents GroupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
End Class
End Namespace
