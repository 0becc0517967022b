Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
''' <summary>
''' Even rows (RowNumber() mod 2 = 0) print in navy through the per-column formatting rules, and odd
''' rows stay black.
''' </summary>
Public Class MCF05
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Builds a Telerik A4 report with one detail row per Formula item, showing name, NIF, cargo,
    ''' turma, ano letivo, tempos and horas under a band of column labels. The constructor lays out
    ''' every section and then passes the report to Utils.SetDadosComuns. After that, callers use
    ''' AddConstrutor for the report id and period text, and one of the AddSource overloads for the
    ''' rows. AddSource must run after construction, because InitializeComponent makes
    ''' ObjectDataSource1 the data source and AddSource overwrites it.
    ''' </summary>
    Public Class Construtor
        ''' <summary>
        ''' ID do relatório por formador
        ''' </summary>
        Public Property IDRelatorio As String
        ''' <summary>
        ''' Referente ao período escolhido
        ''' </summary>
        Public Property Datas As String
    End Class

    ''' <summary>
    ''' Holds one detail row. The detail text boxes bind by name through "=Fields.Nome",
    ''' "=Fields.NIF" and so on, so renaming a property breaks its column binding. All values are
    ''' strings and print unformatted, with Tempos and Horas right-aligned.
    ''' </summary>
    Public Class Formula
        ''' <summary>
        ''' Nome do formador
        ''' </summary>
        Public Property Nome As String
        ''' <summary>
        ''' NIF do formador
        ''' </summary>
        Public Property NIF As String
        ''' <summary>
        ''' Cargo do formador
        ''' </summary>
        Public Property Cargo As String
        ''' <summary>
        ''' Turma do formador
        ''' </summary>
        Public Property Turma As String
        ''' <summary>
        ''' Ano letivo do formador
        ''' </summary>
        Public Property AnoLetivo As String
        ''' <summary>
        ''' Tempos letivos
        ''' </summary>
        Public Property Tempos As String
        ''' <summary>
        ''' Horas letivas
        ''' </summary>
        Public Property Horas As String
    End Class

    ''' <summary>
    ''' Fills the footer report id and the header period text. dados must not be Nothing.
    ''' </summary>
    Public Sub AddConstrutor(dados As Construtor)
        ' txtIDRelatorio sits in the page footer, so the id repeats on every page, while
        ' txtEntreDatas sits in the report header and prints once.
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtEntreDatas.Value = dados.Datas
    End Sub

    ''' <summary>
    ''' Rows print in the sequence's order, and that order fixes each row's RowNumber() and so its
    ''' color.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' Replaces ObjectDataSource1, which InitializeComponent assigned as the data source.
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Rows are converted to Formula first, so the table feeds the same field bindings as the
        ' object overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates every report item. Before it runs they
        ' are Nothing.
        Utils.SetDadosComuns(Me)
    End Sub

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtNIF = New Telerik.Reporting.TextBox()
        Me.txtCargo = New Telerik.Reporting.TextBox()
        Me.txtAnoLectivo = New Telerik.Reporting.TextBox()
        Me.txtTempos = New Telerik.Reporting.TextBox()
        Me.txtHoras = New Telerik.Reporting.TextBox()
        Me.txtNome = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.lblHoras = New Telerik.Reporting.TextBox()
        Me.lblTempos = New Telerik.Reporting.TextBox()
        Me.lblAnoLectivo = New Telerik.Reporting.TextBox()
        Me.lblCargo = New Telerik.Reporting.TextBox()
        Me.lblNIF = New Telerik.Reporting.TextBox()
        Me.lblNome = New Telerik.Reporting.TextBox()
        Me.txtEntreDatas = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.lblTurma = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9999997615814209R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6322915554046631R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNIF, Me.txtCargo, Me.txtAnoLectivo, Me.txtTempos, Me.txtHoras, Me.txtNome, Me.txtTurma})
        Me.detail.Name = "detail"
        '
        'txtNIF
        '
        Me.txtNIF.CanGrow = False
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNIF.Multiline = False
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7996000051498413R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNIF.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNIF.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNIF.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIF.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIF.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNIF.Style.Color = System.Drawing.Color.Black
        Me.txtNIF.Style.Font.Bold = False
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNIF.Value = "=Fields.NIF"
        '
        'txtCargo
        '
        Me.txtCargo.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCargo.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.txtCargo.Format = "{0:d}"
        Me.txtCargo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCargo.Multiline = False
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4995968341827393R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCargo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCargo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCargo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCargo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCargo.Style.Color = System.Drawing.Color.Black
        Me.txtCargo.Style.Font.Bold = False
        Me.txtCargo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCargo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargo.Value = "= Fields.Cargo"
        '
        'txtAnoLectivo
        '
        Me.txtAnoLectivo.CanGrow = False
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLectivo.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.txtAnoLectivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899797439575195R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAnoLectivo.Multiline = False
        Me.txtAnoLectivo.Name = "txtAnoLectivo"
        Me.txtAnoLectivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2998011112213135R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnoLectivo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAnoLectivo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLectivo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLectivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLectivo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLectivo.Style.Color = System.Drawing.Color.Black
        Me.txtAnoLectivo.Style.Font.Bold = False
        Me.txtAnoLectivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLectivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLectivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLectivo.Value = "=Fields.AnoLetivo"
        '
        'txtTempos
        '
        Me.txtTempos.CanGrow = False
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.txtTempos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.199798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTempos.Multiline = False
        Me.txtTempos.Name = "txtTempos"
        Me.txtTempos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3995997905731201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTempos.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTempos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTempos.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTempos.Style.Color = System.Drawing.Color.Black
        Me.txtTempos.Style.Font.Bold = False
        Me.txtTempos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTempos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos.Value = "=Fields.Tempos"
        '
        'txtHoras
        '
        Me.txtHoras.CanGrow = False
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHoras.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.txtHoras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.60059928894043R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHoras.Multiline = False
        Me.txtHoras.Name = "txtHoras"
        Me.txtHoras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3994014263153076R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtHoras.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtHoras.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtHoras.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtHoras.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHoras.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtHoras.Style.Color = System.Drawing.Color.Black
        Me.txtHoras.Style.Font.Bold = False
        Me.txtHoras.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHoras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtHoras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHoras.Value = "=Fields.Horas"
        '
        'txtNome
        '
        Me.txtNome.CanGrow = False
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010101821681018919R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNome.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNome.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNome.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNome.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNome.Style.Color = System.Drawing.Color.Black
        Me.txtNome.Style.Font.Bold = False
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNome.Value = "= Fields.Nome"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.TextBox111, Me.txt_Impressao})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.58208334445953369R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.11999999731779099R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = " "
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0001995563507080R), Telerik.Reporting.Drawing.Unit.Cm(0.702283501625061R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.998147964477539R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.702283501625061R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.5026851892471313R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.001659393310547R), Telerik.Reporting.Drawing.Unit.Cm(0.702283501625061R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9983396530151367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.001659393310547R), Telerik.Reporting.Drawing.Unit.Cm(1.1024843454360962R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9983396530151367R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(1.4027847051620483R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4998994767665863R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "= Now()"
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4027847051620483R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(MCF05.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999994039535522R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblHoras, Me.lblTempos, Me.lblAnoLectivo, Me.lblCargo, Me.lblNIF, Me.lblNome, Me.txtEntreDatas, Me.lblTurma})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'lblHoras
        '
        Me.lblHoras.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.7999998927116394R))
        Me.lblHoras.Name = "lblHoras"
        Me.lblHoras.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000009298324585R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.lblHoras.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblHoras.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblHoras.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblHoras.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.lblHoras.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblHoras.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblHoras.Style.Color = System.Drawing.Color.Navy
        Me.lblHoras.Style.Font.Bold = False
        Me.lblHoras.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblHoras.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblHoras.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblHoras.Value = "HORAS"
        '
        'lblTempos
        '
        Me.lblTempos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.199798583984375R), Telerik.Reporting.Drawing.Unit.Cm(0.79989975690841675R))
        Me.lblTempos.Name = "lblTempos"
        Me.lblTempos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.lblTempos.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblTempos.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblTempos.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblTempos.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblTempos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblTempos.Style.Color = System.Drawing.Color.Navy
        Me.lblTempos.Style.Font.Bold = False
        Me.lblTempos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblTempos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblTempos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTempos.Value = "TEMPOS"
        '
        'lblAnoLectivo
        '
        Me.lblAnoLectivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899599075317383R), Telerik.Reporting.Drawing.Unit.Cm(0.79989975690841675R))
        Me.lblAnoLectivo.Name = "lblAnoLectivo"
        Me.lblAnoLectivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999988794326782R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.lblAnoLectivo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAnoLectivo.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblAnoLectivo.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblAnoLectivo.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblAnoLectivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblAnoLectivo.Style.Color = System.Drawing.Color.Navy
        Me.lblAnoLectivo.Style.Font.Bold = False
        Me.lblAnoLectivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAnoLectivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAnoLectivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAnoLectivo.Value = "ANO LETIVO"
        '
        'lblCargo
        '
        Me.lblCargo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.lblCargo.Name = "lblCargo"
        Me.lblCargo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4993975162506104R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.lblCargo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblCargo.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblCargo.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblCargo.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblCargo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblCargo.Style.Color = System.Drawing.Color.Navy
        Me.lblCargo.Style.Font.Bold = False
        Me.lblCargo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblCargo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblCargo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblCargo.Value = "CARGO"
        '
        'lblNIF
        '
        Me.lblNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.lblNIF.Name = "lblNIF"
        Me.lblNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7995997667312622R), Telerik.Reporting.Drawing.Unit.Cm(0.69990032911300659R))
        Me.lblNIF.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblNIF.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblNIF.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblNIF.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblNIF.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblNIF.Style.Color = System.Drawing.Color.Navy
        Me.lblNIF.Style.Font.Bold = False
        Me.lblNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNIF.Value = "NIF"
        '
        'lblNome
        '
        Me.lblNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010006454249378294R), Telerik.Reporting.Drawing.Unit.Cm(0.79989975690841675R))
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.lblNome.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblNome.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblNome.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblNome.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.lblNome.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblNome.Style.Color = System.Drawing.Color.Navy
        Me.lblNome.Style.Font.Bold = False
        Me.lblNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNome.Value = "NOME DO FORMADOR"
        '
        'txtEntreDatas
        '
        Me.txtEntreDatas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtEntreDatas.Name = "txtEntreDatas"
        Me.txtEntreDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.589998245239258R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.txtEntreDatas.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtEntreDatas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEntreDatas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEntreDatas.Style.Color = System.Drawing.Color.Navy
        Me.txtEntreDatas.Style.Font.Name = "Tahoma"
        Me.txtEntreDatas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEntreDatas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEntreDatas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEntreDatas.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1999991238117218R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'lblTurma
        '
        Me.lblTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299397468566895R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.lblTurma.Name = "lblTurma"
        Me.lblTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.lblTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblTurma.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.lblTurma.Style.BorderColor.Default = System.Drawing.Color.White
        Me.lblTurma.Style.BorderColor.Top = System.Drawing.Color.White
        Me.lblTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblTurma.Style.Color = System.Drawing.Color.Navy
        Me.lblTurma.Style.Font.Bold = False
        Me.lblTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTurma.Value = "TURMA"
        '
        'txtTurma
        '
        Me.txtTurma.CanGrow = False
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTurma.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299596786499023R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTurma.Multiline = False
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma.Style.Color = System.Drawing.Color.Black
        Me.txtTurma.Style.Font.Bold = False
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = "=Fields.Turma"
        '
        'RelatorioEB009
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB009"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Private WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each detail box carries its own copy of the parity rule. Row 4 gives 4 % 2 = 0 and turns
    ''' navy, while row 3 gives 1 and keeps black. A new column needs its own rule to match.
    ''' </summary>
    Private WithEvents txtNIF As Telerik.Reporting.TextBox

    Private WithEvents txtCargo As Telerik.Reporting.TextBox

    Private WithEvents txtAnoLectivo As Telerik.Reporting.TextBox

    Private WithEvents txtHoras As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Detail columns tile the 19 cm width: Nome 0–8, NIF 8–9.8, Cargo 9.8–13.3, Turma 13.3–14.9,
    ''' AnoLetivo 14.9–16.2, Tempos 16.2–17.6, Horas 17.6–19. Each matches its header label's x and
    ''' width, so resizing one means moving its neighbours and label too.
    ''' </summary>
    Private WithEvents txtNome As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Holds a single space and has only a top border, so it draws a rule across the footer.
    ''' </summary>
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox

    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox

    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox

    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox

    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox

    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Typed to Formula so the field expressions resolve, but AddSource replaces it at run time.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    Private WithEvents lblHoras As Telerik.Reporting.TextBox

    Private WithEvents lblAnoLectivo As Telerik.Reporting.TextBox

    Private WithEvents lblCargo As Telerik.Reporting.TextBox

    Private WithEvents lblNIF As Telerik.Reporting.TextBox

    Private WithEvents lblNome As Telerik.Reporting.TextBox

    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Now() is evaluated when rendering, beside the "Impresso em:" label.
    ''' </summary>
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox

    Private WithEvents txtTempos As Telerik.Reporting.TextBox

    Private WithEvents lblTempos As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Starts at 11.4 cm and is 7.59 cm wide, so it ends at 18.99 cm, within the 19 cm report
    ''' width.
    ''' </summary>
    Friend WithEvents txtEntreDatas As Telerik.Reporting.TextBox

    Private WithEvents txtTurma As Telerik.Reporting.TextBox

    Private WithEvents lblTurma As Telerik.Reporting.TextBox
End Class
End Namespace
