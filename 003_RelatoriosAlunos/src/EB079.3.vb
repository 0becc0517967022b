' Builds a Telerik report for a class. The constructor fills the header and footer text boxes from
' a Construtor object and keeps the Configuracao. SetCabecalhoDaTabela fills the 19 column
' headings. AddSource wraps each Formula row together with the current ReportConfig in a Source
' object and binds the list as the report's DataSource. ReportConfig is set in the constructor
' before any AddSource call, so each row carries that configuration.
Imports System.Xml.Serialization
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB079
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Column heading boxes, filled one-to-one from Cabecalho.Disc1 through Disc19 by
    ''' SetCabecalhoDaTabela.
    ''' </summary>
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtAnoLetivoPeriodoAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCursoCEF As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTituloSecretario As Telerik.Reporting.TextBox
    Private WithEvents htmlLegenda As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtSecretario As Telerik.Reporting.TextBox
    Private WithEvents txtDT As Telerik.Reporting.TextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents txtNomeOrgaoGestao As Telerik.Reporting.TextBox
    Private WithEvents txtOrgaoGestao As Telerik.Reporting.TextBox
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents txtTituloReport As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Pairs each data row with the report configuration, so bindings can reach both through Data
    ''' and Conf.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Partial Public Class Configuracao
        ''' <summary>
        ''' Defaults to False; nothing in this class sets it.
        ''' </summary>
        Public Property ComSombreado As Boolean = False
    End Class

    ''' <summary>
    ''' Grows with every AddSource call and is never cleared, so a second call adds rows after the
    ''' first batch instead of replacing it.
    ''' </summary>
    Private MySource As New List(Of Source)
    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before values are assigned to them.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        SetDadosComuns(Me)
        ' With AnoLetivo A, Periodo P, Ano Y and Turma T, this gives "A - P", a line break, then "
        ' Y - T" (the format leaves a leading space on the second line).
        Me.txtAnoLetivoPeriodoAnoTurma.Value = "{0} - {1}{2} {3} - {4}".FormatWith(dados.AnoLetivo, dados.Periodo, vbNewLine, dados.Ano, dados.Turma)
        Me.txtCursoCEF.Value = dados.CursoCEF
        Me.txtEscola.Value = dados.Escola
        Me.txtTituloSecretario.Value = dados.TituloSecretario
        Me.txtTituloDocente.Value = dados.TituloDocente
        Me.txtDT.Value = dados.DT
        Me.txtSecretario.Value = dados.Secretario
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtOrgaoGestao.Value = dados.OrgaoGestao
        Me.txtNomeOrgaoGestao.Value = dados.NomeOrgaoGestao
        ' Each part is added only when its text is non-empty, and VB's = treats Nothing as equal
        ' to "". For example, Legenda "x" with no observations gives "<b>Legenda:</b> x. ".
        Me.htmlLegenda.Value = If(dados.Legenda = "", "", "<b>Legenda:</b> " + dados.Legenda.ToHtml + ". ") + If(dados.LegendaObservacoes = "", "", "<b>Obs:</b> " + dados.LegendaObservacoes.ToHtml())
        ' AddSource reads ReportConfig for every row it wraps, so this assignment has to happen
        ' before rows are added.
        Me.ReportConfig = conf
        PautasSemFaltasHelper.CheckAndSetSemFaltas(dados.MostraFaltas, Me, Me.txtTituloReport)
    End Sub

    ''' <summary>
    ''' Has no check on how many headings Cabecalho actually fills; each box simply takes the
    ''' property with the same number.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal disciplina As Cabecalho)
        Me.txtDisc1.Value = disciplina.Disc1
        Me.txtDisc2.Value = disciplina.Disc2
        Me.txtDisc3.Value = disciplina.Disc3
        Me.txtDisc4.Value = disciplina.Disc4
        Me.txtDisc5.Value = disciplina.Disc5
        Me.txtDisc6.Value = disciplina.Disc6
        Me.txtDisc7.Value = disciplina.Disc7
        Me.txtDisc8.Value = disciplina.Disc8
        Me.txtDisc9.Value = disciplina.Disc9
        Me.txtDisc10.Value = disciplina.Disc10
        Me.txtDisc11.Value = disciplina.Disc11
        Me.txtDisc12.Value = disciplina.Disc12
        Me.txtDisc13.Value = disciplina.Disc13
        Me.txtDisc14.Value = disciplina.Disc14
        Me.txtDisc15.Value = disciplina.Disc15
        Me.txtDisc16.Value = disciplina.Disc16
        Me.txtDisc17.Value = disciplina.Disc17
        Me.txtDisc18.Value = disciplina.Disc18
        Me.txtDisc19.Value = disciplina.Disc19

    End Sub

    ''' <summary>
    ''' Each item is wrapped together with whatever ReportConfig holds at the time of this call.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source() With {.Conf = ReportConfig, .Data = item})
        Next
        ' A new font-size adjuster is created for this report on every call, with the arguments
        ' given below.
        Dim autoFontSize As New DecreaseFontSize(Me)

        autoFontSize.AddTextBox(TextBox82.Name, 19, 1)

        ' Binds the whole accumulated list, including rows from earlier calls.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal tabela As DataTable)
        ' Converts the table's rows to Formula objects, then uses the overload above, so the rows
        ' accumulate in the same way.
        AddSource(tabela.ToTypedList(Of Formula)())
    End Sub

End Class
End Namespace
