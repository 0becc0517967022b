' Builds a Telerik report whose header text comes from a Construtor parameter object. The
' constructor first lets InitializeComponent create the controls declared below. It then passes
' the report to a shared Utils helper. Finally it writes the school year, date range, course,
' class, module and title into the text boxes. This order matters because the text boxes exist
' only after InitializeComponent has run.
Imports MilaLia.Core.Extensions

Partial Public Class P42
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each control is declared WithEvents so that Handles clauses can bind to its events; txtDia1
    ''' through txtDia23 form a row of 23 day cells.
    ''' </summary>
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox
    Private WithEvents txtDia1 As Telerik.Reporting.TextBox
    Private WithEvents txtDia2 As Telerik.Reporting.TextBox
    Private WithEvents txtDia3 As Telerik.Reporting.TextBox
    Private WithEvents txtDia4 As Telerik.Reporting.TextBox
    Private WithEvents txtDia5 As Telerik.Reporting.TextBox
    Private WithEvents txtDia6 As Telerik.Reporting.TextBox
    Private WithEvents txtDia7 As Telerik.Reporting.TextBox
    Private WithEvents txtDia8 As Telerik.Reporting.TextBox
    Private WithEvents txtDia9 As Telerik.Reporting.TextBox
    Private WithEvents txtDia10 As Telerik.Reporting.TextBox
    Private WithEvents txtDia11 As Telerik.Reporting.TextBox
    Private WithEvents txtDia12 As Telerik.Reporting.TextBox
    Private WithEvents txtDia13 As Telerik.Reporting.TextBox
    Private WithEvents txtDia14 As Telerik.Reporting.TextBox
    Private WithEvents txtDia15 As Telerik.Reporting.TextBox
    Private WithEvents txtDia16 As Telerik.Reporting.TextBox
    Private WithEvents txtDia17 As Telerik.Reporting.TextBox
    Private WithEvents txtDia18 As Telerik.Reporting.TextBox
    Private WithEvents txtDia19 As Telerik.Reporting.TextBox
    Private WithEvents txtDia20 As Telerik.Reporting.TextBox
    Private WithEvents txtDia21 As Telerik.Reporting.TextBox
    Private WithEvents txtDia22 As Telerik.Reporting.TextBox
    Private WithEvents txtDia23 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Private MySource As New Source()

#Region "Construtor"
    Public Sub New(dados As Construtor)
        InitializeComponent()
        ' Runs after InitializeComponent, so the helper receives a report whose controls already
        ' exist.
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtDataDeXaY.Value = dados.DataDeXaY
        ' Fills the placeholders in order, so a course "A" with a span "2020/2023" shows "A -
        ' 2020/2023".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeTurma.Value = dados.NomeTurma


        txtNomeMod.Value = dados.NomeMod

        ' The & operator turns FaltasRecuperadas into text and appends it right after "DIÁRIO ",
        ' replacing the title that the designer set.
        txtTitulo.Value = "Relação de Horas Frequentadas pelos Alunos - DIÁRIO " & dados.FaltasRecuperadas
    End Sub

#End Region


End Class
