Imports MilaLia.Core.Extensions.Data

''' <summary>
''' Telerik report on A4 paper, 19 cm wide. Rows are grouped on Fields.Tipo, and each group header
''' repeats on every page. Build the report with Construtor, then call AddSource before rendering;
''' until then the data source only declares the Formula shape.
''' </summary>
Public Class P63
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' This runs after InitializeComponent, so it replaces the designer's empty Value for
        ' txtNomeMod.
        txtNomeMod.Value = dados.NomeMod
    End Sub

    Sub AddSource(items As IEnumerable(Of Formula))
        ' This replaces the designer's ObjectDataSource1, which only declares the Formula shape.
        ' Rows are then grouped by Tipo.
        Me.DataSource = items
    End Sub

    Sub AddSource(source As DataTable)
        ' The table is converted and passed to the typed overload, so both sources bind to
        ' Formula.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' The field expressions in InitializeComponent bind these properties by name: Fields.Tipo,
    ''' Fields.Processo, Fields.Nome and Fields.Obsercacoes. Renaming a property breaks its binding
    ''' without a compile error.
    ''' </summary>
    Public Class Formula
        Property Tipo As String
        Property Processo As Integer
        Property Nome As String
        Property Obsercacoes As String
    End Class

    ''' <summary>
    ''' These are values the caller supplies; NomeMod is shown in the page footer.
    ''' </summary>
    Public Class Construtor
        Property NomeMod As String
    End Class

    '''<summary>
    '''Required method for Telerik Reporting designer support.  Do not change the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P63))
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtNomeMod = New Telerik.Reporting.TextBox
        Me.txtEmpresa = New Telerik.Reporting.TextBox
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox
        Me.TextBox80 = New Telerik.Reporting.TextBox
        Me.TextBox79 = New Telerik.Reporting.TextBox
        Me.TextBox78 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746!)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.DarkGray
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.600100517272949!)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.groupHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.groupHeaderSection.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05!), Telerik.Reporting.Drawing.Unit.Cm(0.3001003861427307!))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246!), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158!))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.973241806030273!), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705!))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Tipo"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.6001001596450806!))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687!))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.Color = System.Drawing.Color.Black
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842!), Telerik.Reporting.Drawing.Unit.Cm(0.9998000860214233!))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "PROCESSO"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432!), Telerik.Reporting.Drawing.Unit.Cm(0.9998000860214233!))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "NOME"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.200400352478027!), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331!))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.799598693847656!), Telerik.Reporting.Drawing.Unit.Cm(0.9998000860214233!))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "OBSERVAÇÕES"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.299899578094482!)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.Shape2, Me.Shape1, Me.HtmlTextBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626!))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284!))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541!), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626!))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284!))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541!), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626!))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284!))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842!))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555!), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776!))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863!), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158!))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863!), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158!))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217!), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626!))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284!))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684!))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144!))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.4677083492279053!))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0!), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144!))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5!)
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475!))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555!), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027!))
        Me.HtmlTextBox1.Style.Color = System.Drawing.Color.Gray
        Me.HtmlTextBox1.Style.Font.Bold = True
        Me.HtmlTextBox1.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19692929089069366!)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox5
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842!), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343!))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Processo"
        '
        'TextBox6
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        FormattingRule2.Style.BorderColor.Left = System.Drawing.Color.Silver
        FormattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.40000057220459!), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343!))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Nome"
        '
        'TextBox7
        '
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.200400352478027!), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331!))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.772939682006836!), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343!))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Obsercacoes"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946!)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox80, Me.TextBox79, Me.TextBox78})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.19999980926513672!))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.7027081251144409!))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.2054164409637451!))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.txtEscolaLicenciada.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtEscolaLicenciada.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.905624866485596!), Telerik.Reporting.Drawing.Unit.Cm(0.19999980926513672!))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863!), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071!))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.100000381469727!), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388!))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099799871444702!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.19999980926513672!))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox78
        '
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19999885559082!), Telerik.Reporting.Drawing.Unit.Cm(0.7556247711181641!))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0!)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P63.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'P63
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Tipo"))
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "P63"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox79 and TextBox78 both evaluate Now(), formatted {0:d} and {0:t}, so the date and time
    ''' of printing appear after the caption in TextBox80.
    ''' </summary>
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' Panel1 shows the Tipo value and Panel2 the column captions. Because the section prints on
    ''' every page, a group that spans pages repeats both.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' The captions and the detail cells TextBox5 to TextBox7 share x positions: 0 to 1.8 cm, 1.8
    ''' to 9.2 cm, and 9.2 to 19 cm. Moving or resizing one column means changing both rows.
    ''' </summary>
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox6 and TextBox7 share FormattingRule2, and TextBox5 has an identical FormattingRule1.
    ''' When RowNumber()%2 is 0, for rows 2, 4 and so on, the cells get the same light background as
    ''' Panel1.
    ''' </summary>
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox

End Class
