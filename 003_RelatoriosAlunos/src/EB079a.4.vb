' Builds a Telerik report that lists Formula rows in Table1 under a header of school and staff
' details. The constructor must run first: InitializeComponent creates the controls, then the
' Construtor values fill the header text boxes and the Configuracao is stored in ReportConfig.
' SetCabecalhoDaTabela then names the table's nineteen subject columns. AddSource reads
' ReportConfig, so it depends on the constructor having run. It binds the rows and fills the
' student count.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcense74 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcense13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents txtAlunos As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Display flags, all False by default. AddSource makes the whole object the report's
    ''' DataSource, so report-level bindings can read these flags.
    ''' </summary>
    Public Class Configuracao
        Public Property ComSombreado As Boolean = False
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False
    End Class
    ''' <summary>
    ''' One heading per subject column, copied one-to-one into txtDisc1 to txtDisc19.
    ''' </summary>
    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
    End Class

    ''' <summary>
    ''' Header values for the report; MostraFaltas is the only setting with a default, True.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property TituloDocente As String
        Public Property DT As String
        Public Property OrgaoGestao As String
        Public Property NomeOrgaoGestao As String
        Public Property Legenda As String
        Public Property LegendaObservacoes As String
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property CursoCEF As String
        Public Property MostraFaltas As Boolean = True
    End Class

    Sub New(dados As EB079a.Construtor, conf As EB079a.Configuracao)
        MyBase.New()
        Me.InitializeComponent()
        SetDadosComuns(Me)

        ' Period and year/class go on two lines, e.g. AnoLetivo "X", Periodo "1", Ano "7", Turma
        ' "B" gives "X - 1" then " 7 - B", with a leading space on the second line.
        Me.txtAnoLetivoPeriodoAnoTurma.Value = "{0} - {1}{2} {3} - {4}".FormatWith(dados.AnoLetivo, dados.Periodo, ControlChars.NewLine, dados.Ano, dados.Turma)
        Me.txtTituloSecretario.Value = dados.TituloSecretario
        Me.txtTituloDocente.Value = dados.TituloDocente
        Me.txtOrgaoGestao.Value = dados.OrgaoGestao
        Me.txtNomeOrgaoGestao.Value = dados.NomeOrgaoGestao
        Me.txtDT.Value = dados.DT
        Me.txtSecretario.Value = dados.Secretario
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtCursoCEF.Value = dados.CursoCEF
        Me.txtEscola.Value = dados.Escola

        ' Each part appears only when its text is not empty; in VB a Nothing string also compares
        ' equal to "" here, so it is left out too. With both, the Legenda part ends in ". " before
        ' the Obs part starts.
        Me.htmlLegenda.Value = If(dados.Legenda = "", "", "<b>Legenda:</b> " & ToHtml(dados.Legenda) & ". ") & If(dados.LegendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(dados.LegendaObservacoes))

        Me.ReportConfig = conf

        ' Passes the absence flag, this report and the title box to the shared helper.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(dados.MostraFaltas, Me, txtTituloReport)
    End Sub

    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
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
    ''' Binds the student rows to the table and fills the student count into txtAlunos.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula), toDocx As Boolean)
        For Each itm As Formula In items
            ' Copies the shading flag onto every row so each row carries it into the table
            ' bindings.
            itm.ComSombreado = Me.ReportConfig.ComSombreado
        Next

        Dim decSize = New DecreaseFontSize(Me)
        decSize.AddTextBox(TextBox292.Name, 19, 1.0)

        ' The report itself binds to the configuration, while Table1 binds to the rows.
        Me.DataSource = ReportConfig
        Me.Table1.DataSource = items

        ' The existing txtAlunos text is used as a format template, with the row count as its
        ' argument.
        Me.txtAlunos.Value = Me.txtAlunos.Value.FormatWith(items.Count)

        If toDocx Then
            ' For Word output, the left and right margins are set to 2.5 cm and the top and bottom
            ' margins to 0.
            PageSettings.Margins = New MarginsU(New Unit(2.5, UnitType.Cm), New Unit(2.5, UnitType.Cm), New Unit(0, UnitType.Cm), New Unit(0, UnitType.Cm))
        End If
    End Sub

    ''' <summary>
    ''' Converts the table's rows to a typed Formula list, then follows the same path as the list
    ''' overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable, toDocx As Boolean)
        AddSource(source.ToTypedList(Of Formula), toDocx)
    End Sub

End Class
End Namespace
