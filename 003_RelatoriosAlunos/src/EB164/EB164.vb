' Fills a report layout with a school class's header details, a set of data rows and two copies of
' ten column headings. After construction, SetToReport writes the header text boxes from a
' Construtor and binds a list of Formula objects as the report's data source. SetCabecalho copies
' the ten names in a Cabecalho into two rows of text boxes. Both methods write to controls that
' exist only after the constructor's InitializeComponent call has run.
Imports MilaLia.Reporting.Core

Namespace Relatorios.Alunos.EB164
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses; txtD11 to txtD20
    ''' among them hold the second copy of the headings that SetCabecalho writes.
    ''' </summary>
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents txtAlineas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents txtD19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents txtD20 As Telerik.Reporting.TextBox
    Friend WithEvents txtD15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents txtD16 As Telerik.Reporting.TextBox
    Friend WithEvents txtD18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents txtD17 As Telerik.Reporting.TextBox
    Friend WithEvents txtD13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents txtD14 As Telerik.Reporting.TextBox
    Friend WithEvents txtD12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents txtD11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must come first because it creates the controls. Utils.SetDadosComuns
    ''' and both Set methods then work on those controls, and calling them earlier would reach
    ''' controls that do not yet exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' The four class fields are joined into one header line. For example, AnoLetivo "X", Periodo
    ''' "1", Ano "7" and Turma "B" produce "X - 1 / 7 - B". Escola, NomeMod and NomeCurso are each
    ''' copied into their own text box. The item list then becomes the report's DataSource, so each
    ''' Formula in it is one data record.
    ''' </summary>
    Public Sub SetToReport(ByVal construtor As Construtor, ByVal item As List(Of Formula))
        Me.txtAnoLetivoPeriodoAnoTurma.Value = construtor.AnoLetivo & " - " & construtor.Periodo & " / " & construtor.Ano & " - " & construtor.Turma
        Me.txtNomeDaEscola.value = construtor.Escola
        Me.txtNomeMod.Value = construtor.NomeMod
        Me.txtNomeCurso.Value = construtor.NomeCurso

        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Each Disc_n value is written twice, first to txtD1..txtD10 and then to txtD11..txtD20, so
    ''' the same ten headings appear in two places in the layout.
    ''' </summary>
    Public Sub SetCabecalho(ByVal cabecalho As Cabecalho)
        Me.txtD1.Value = cabecalho.Disc_1
        Me.txtD2.Value = cabecalho.Disc_2
        Me.txtD3.Value = cabecalho.Disc_3
        Me.txtD4.Value = cabecalho.Disc_4
        Me.txtD5.Value = cabecalho.Disc_5
        Me.txtD6.Value = cabecalho.Disc_6
        Me.txtD7.Value = cabecalho.Disc_7
        Me.txtD8.Value = cabecalho.Disc_8
        Me.txtD9.Value = cabecalho.Disc_9
        Me.txtD10.Value = cabecalho.Disc_10

        ' This block mirrors the first with an offset of ten: txtD11 gets Disc_1 and txtD20 gets
        ' Disc_10. A new heading needs a Cabecalho property and two text boxes, one in each block.
        Me.txtD11.Value = cabecalho.Disc_1
        Me.txtD12.Value = cabecalho.Disc_2
        Me.txtD13.Value = cabecalho.Disc_3
        Me.txtD14.Value = cabecalho.Disc_4
        Me.txtD15.Value = cabecalho.Disc_5
        Me.txtD16.Value = cabecalho.Disc_6
        Me.txtD17.Value = cabecalho.Disc_7
        Me.txtD18.Value = cabecalho.Disc_8
        Me.txtD19.Value = cabecalho.Disc_9
        Me.txtD20.Value = cabecalho.Disc_10
    End Sub

End Class

''' <summary>
''' Plain string holder read only by SetToReport, which does no checking. Ano, Periodo, AnoLetivo
''' and Turma are joined into one line, and the other three values are shown as given.
''' </summary>
Public Class Construtor
    Public Property Ano As String
    Public Property NomeCurso As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property NomeMod As String
    Public Property Periodo As String
    Public Property AnoLetivo As String
End Class

''' <summary>
''' The ten heading names, where Disc_n fills txtD(n) and txtD(n+10) in SetCabecalho.
''' </summary>
Public Class Cabecalho
    Property Disc_1() As String
    Property Disc_2() As String
    Property Disc_3() As String
    Property Disc_4() As String
    Property Disc_5() As String
    Property Disc_6() As String
    Property Disc_7() As String
    Property Disc_8() As String
    Property Disc_9() As String
    Property Disc_10() As String
End Class

End Namespace
