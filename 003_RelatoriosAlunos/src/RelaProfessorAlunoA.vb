Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
''' <summary>
''' Report of students per subject for one teacher. Each distinct fk_Disciplina forms a group that
''' starts a new page, repeats its header on following pages and ends with a student count.
''' </summary>
Public Class RelaProfessorAlunoA
    Inherits Telerik.Reporting.Report

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds no items; at the end of the report it adds only a strip of about 0.6 cm with a dotted
    ''' bottom border.
    ''' </summary>
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Center one of three header pictures, all set to Stretch sizing, so any image fills its 1.74
    ''' by 1.46 cm box whatever its aspect ratio.
    ''' </summary>
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Nome cell of the detail row. Like the Grau, Turma, Idade and Situacao cells, it has a rule
    ''' that turns the text navy when RowNumber()%2 is 0, so rows 1, 2, 3 print black, navy, black.
    ''' The NumProcesso cell has no such rule and stays black.
    ''' </summary>
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Group footer text. The Count(Fields.Nome) aggregate is taken over the rows of the current
    ''' fk_Disciplina group, so a subject with 12 student rows prints "Total Alunos - 12".
    ''' </summary>
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only declares the Formula row shape. The report's DataSource points at it until AddSource
    ''' replaces it.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Breaks the page before each group and repeats on every page the group spans. The group keeps
    ''' this header together with its first detail row, so a header is not left alone at the bottom
    ''' of a page.
    ''' </summary>
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the Disciplina text while grouping uses fk_Disciplina, so two subjects with the same
    ''' name still get separate pages.
    ''' </summary>
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents txtProfessor As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Reads AnoLetivo from the data rows even though it sits in the page header, beside the "Ano
    ''' Letivo" label.
    ''' </summary>
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Values set once for the whole report, not per row; the academic year comes from the rows
    ''' instead.
    ''' </summary>
    Public Class Construtor
        ''' <summary>
        ''' Printed at the left of the page footer, so it appears on every page.
        ''' </summary>
        Public Property IDRelatorio As String
        ''' <summary>
        ''' Printed in the page header beside the "Docente" label.
        ''' </summary>
        Public Property Professor As String

    End Class

    ''' <summary>
    ''' One row per student and subject. The text boxes bind these properties by name in strings
    ''' such as "= Fields.Nome", so a rename must be repeated in those strings.
    ''' </summary>
    Public Class Formula
        Public Property Disciplina As String
        ''' <summary>
        ''' Grouping key: each distinct value becomes one group with its own page break, header and
        ''' count.
        ''' </summary>
        Public Property fk_Disciplina As String
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property Grau As String
        Public Property Turma As String
        Public Property Idade As Integer
        Public Property ASE As String
        Public Property NEE As String
        Public Property Situacao As String
        Public Property AnoLetivo As String

    End Class


    ''' <summary>
    ''' InitializeComponent must run first, since the text boxes filled below are created there.
    ''' </summary>
    Public Sub New(dados As RelaProfessorAlunoA.Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = dados.IDRelatorio
        txtProfessor.Value = dados.Professor

    End Sub

#Region "definicao da fonte de dados"

    ''' <summary>
    ''' Replaces the ObjectDataSource1 set in InitializeComponent, which only names the Formula
    ''' type. A later call replaces the earlier source.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table to Formula rows before binding them.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region

    Private Sub InitializeComponent()

        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Shape3 As Telerik.Reporting.Shape
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtProfessor = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim TextBox2 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Shape3 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox2
        '
        TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.846351895248517E-05R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999700546264648R), Telerik.Reporting.Drawing.Unit.Cm(0.5486502647399902R))
        TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox2.Style.Color = System.Drawing.Color.White
        TextBox2.Style.Font.Bold = True
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.Value = "Relação de alunos por professor"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.40010035037994385R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox22})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0995998382568359R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Gray
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "Total Alunos - {Count(Fields.Nome)}"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.500101089477539R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox5, Me.TextBox3, Me.TextBox16, Me.txtDisciplina, Me.TextBox6, Me.TextBox10, Me.TextBox11})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.099801063537598R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "NOME"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "N.º PROC."
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.8001002669334412R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0899993181228638R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "GRAU"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.8001000881195068R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.098541259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "TURMA"
        '
        'txtDisciplina
        '
        Me.txtDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8902002573013306R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.10834312438965R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtDisciplina.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDisciplina.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisciplina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina.Style.Color = System.Drawing.Color.Black
        Me.txtDisciplina.Style.Font.Bold = False
        Me.txtDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisciplina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisciplina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina.Value = "= Fields.Disciplina"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8898998498916626R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Disciplina"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.8001008033752441R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699598789215088R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "SITUAÇÃO"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8001008033752441R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "IDADE"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, TextBox2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.TextBox7, Me.txtProfessor, Me.TextBox18, Me.TextBox19})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5677082538604736R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8898998498916626R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Docente"
        '
        'txtProfessor
        '
        Me.txtProfessor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R))
        Me.txtProfessor.Name = "txtProfessor"
        Me.txtProfessor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.098342895507812R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtProfessor.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtProfessor.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtProfessor.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfessor.Style.Color = System.Drawing.Color.Black
        Me.txtProfessor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfessor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfessor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.700000286102295R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8898998498916626R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Ano Letivo"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9016560316085815R), Telerik.Reporting.Drawing.Unit.Cm(3.700000286102295R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.098342895507812R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "=Fields.AnoLetivo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.500299870967865R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox20, Me.TextBox1, Me.TextBox4, Me.TextBox13, Me.TextBox17})
        Me.detail.Name = "detail"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox21.Multiline = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8900001049041748R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.NumProcesso"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8902002573013306R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox20.Multiline = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.10980224609375R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Nome"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Multiline = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0899991989135742R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Grau"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Multiline = False
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.098543167114258R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Turma"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Multiline = False
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Idade"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0002010536118177697R))
        Me.TextBox17.Multiline = False
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699598789215088R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Situacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.700000524520874R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox66, Me.TextBox164, Shape3})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.7672157287597656R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9985430240631104R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.36701470613479614R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9004001617431641R), Telerik.Reporting.Drawing.Unit.Cm(1.1674163341522217R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.09814167022705R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.36701470613479614R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002000331878662R), Telerik.Reporting.Drawing.Unit.Cm(0.36701470613479614R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999595642089844R), Telerik.Reporting.Drawing.Unit.Cm(0.8002018332481384R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1674163341522217R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.1674163341522217R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5994995832443237R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.RelaProfessorAlunoA.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Shape3
        '
        Shape3.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R), Telerik.Reporting.Drawing.Unit.Cm(9.9999271333217621E-02R))
        Shape3.Name = "Shape9"
        Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.799991607666016R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape3.Stretch = True
        Shape3.Style.LineColor = System.Drawing.Color.Silver
        Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'RelaProfessorAlunoA
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.fk_Disciplina"))
        group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioAlunosDisciplina"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
