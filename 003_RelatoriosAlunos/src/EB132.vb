Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
''' <summary>
''' Builds a printable A4 report of Professor entries, each followed by its Dia and Tempo rows. The
''' constructor runs the designer setup, copies the Construtor values into header and footer boxes,
''' and then hands the report to Utils.SetDadosComuns. SetToReport must run before rendering to swap
''' the design-time type for real Formula rows. Rows are grouped on Fields.Professor, whose group
''' header repeats on every page, and detail cells turn navy on even row numbers.
''' </summary>
Public Class EB132
    Inherits Telerik.Reporting.Report
    Public Class Construtor
        Public Property Cargo() As String
        ''' <summary>
        ''' Printed verbatim in both Data boxes, so the caller supplies the text already formatted.
        ''' </summary>
        Public Property DataXaY() As String
        ''' <summary>
        ''' Default shown at the left of every page footer.
        ''' </summary>
        Public Property IDRelatorio() As String = "EB132"
    End Class
    ''' <summary>
    ''' One detail row. The report binds Professor, Dia and Tempo by name through Fields
    ''' expressions, so renaming a property breaks its binding. Rows sharing a Professor value form
    ''' one group.
    ''' </summary>
    Public Class Formula
        ''' <summary>
        ''' Serves as both the grouping key and the text shown in the group header.
        ''' </summary>
        Public Property Professor As String
        ''' <summary>
        ''' Dia and Tempo are shown through HtmlTextBox cells, so markup in them is interpreted
        ''' rather than printed as typed.
        ''' </summary>
        Public Property Dia As String
        Public Property Tempo As String
    End Class
    ''' <summary>
    ''' Cargo and date fill two pairs of boxes. txtCargo and txtData sit in the report header, which
    ''' prints on the first page only. txtCargo2 and txtData2 sit in the page header, which skips
    ''' the first page. Filling only one pair leaves those fields blank on the other pages.
    ''' </summary>
    Sub New(dados As Construtor)
        InitializeComponent()
        ' Replaces the empty design-time value; a caller that leaves IDRelatorio untouched gets
        ' the default set in Construtor.
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtData.Value = dados.DataXaY
        Me.txtCargo.Value = dados.Cargo
        Me.txtData2.Value = dados.DataXaY
        Me.txtCargo2.Value = dados.Cargo
        ' Runs after InitializeComponent, so every report item it receives already exists.
        Utils.SetDadosComuns(Me)
    End Sub
    ''' <summary>
    ''' Replaces the design-time ObjectDataSource, which holds only the Formula type.
    ''' </summary>
    Public Sub SetToReport(item As List(Of EB132.Formula))
        ' The list is assigned as is; the Fields expressions then resolve against each Formula in
        ' it.
        Me.DataSource = item
    End Sub

    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim reportGroup1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtProfessor = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtData2 = New Telerik.Reporting.TextBox()
        Me.txtCargo2 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtCargo = New Telerik.Reporting.TextBox()
        Me.txtData = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.33812454342842102R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2999994754791259R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.txtProfessor, Me.TextBox10, Me.TextBox11})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        Me.GroupHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.GroupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.37041667103767395R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868829250335693R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Professor"
        '
        'txtProfessor
        '
        Me.txtProfessor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5135388374328613R), Telerik.Reporting.Drawing.Unit.Cm(0.37041667103767395R))
        Me.txtProfessor.Name = "txtProfessor"
        Me.txtProfessor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.460002899169922R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.txtProfessor.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtProfessor.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtProfessor.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtProfessor.Style.Color = System.Drawing.Color.Black
        Me.txtProfessor.Style.Font.Bold = False
        Me.txtProfessor.Style.Font.Name = "Tahoma"
        Me.txtProfessor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtProfessor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfessor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProfessor.Value = "= Fields.Professor"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.420000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.90000015497207642R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Style.Visible = True
        Me.TextBox10.Value = "DIA"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.42020034790039R), Telerik.Reporting.Drawing.Unit.Cm(1.2999001741409302R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.579597473144531R), Telerik.Reporting.Drawing.Unit.Cm(0.90000015497207642R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Style.Visible = True
        Me.TextBox11.Value = "TEMPO"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtData2, Me.txtCargo2, Me.TextBox9})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513341188430786R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Data"
        '
        'txtData2
        '
        Me.txtData2.CanGrow = False
        Me.txtData2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.txtData2.Name = "txtData2"
        Me.txtData2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2864580154418945R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.txtData2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtData2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtData2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtData2.Style.Color = System.Drawing.Color.Black
        Me.txtData2.Style.Font.Bold = False
        Me.txtData2.Style.Font.Name = "Tahoma"
        Me.txtData2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtData2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtData2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtData2.Value = ""
        '
        'txtCargo2
        '
        Me.txtCargo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.500197410583496R), Telerik.Reporting.Drawing.Unit.Cm(0.48562505841255188R))
        Me.txtCargo2.Name = "txtCargo2"
        Me.txtCargo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.473342895507812R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.txtCargo2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCargo2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCargo2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo2.Style.Color = System.Drawing.Color.Black
        Me.txtCargo2.Style.Font.Bold = False
        Me.txtCargo2.Style.Font.Name = "Tahoma"
        Me.txtCargo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCargo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCargo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargo2.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.48562505841255188R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.White
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Cargo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.54117172956466675R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1, Me.HtmlTextBox2})
        Me.detail.Name = "detail"
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        Me.HtmlTextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.420001983642578R), Telerik.Reporting.Drawing.Unit.Cm(0.54117172956466675R))
        Me.HtmlTextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "{Fields.Dia}"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.42020034790039R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.57834243774414R), Telerik.Reporting.Drawing.Unit.Cm(0.54117172956466675R))
        Me.HtmlTextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "{Fields.Tempo}"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.TextBox164, Me.TextBox66})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.10312570631504059R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.976656913757324R), Telerik.Reporting.Drawing.Unit.Cm(0.10312570631504059R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.020228862762451R), Telerik.Reporting.Drawing.Unit.Cm(0.39667463302612305R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.976655960083008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.021884918212891R), Telerik.Reporting.Drawing.Unit.Cm(0.39667463302612305R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(0.89687573909759521R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.49834156036377R), Telerik.Reporting.Drawing.Unit.Cm(0.41188365221023557R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.10312570631504059R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.97002124786377R), Telerik.Reporting.Drawing.Unit.Cm(0.79354959726333618R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.4000000953674316R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox3, Me.txtCargo, Me.txtData, Me.TextBox7, Me.TextBox2, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8999998569488525R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.973541259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.70937508344650269R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "RELAÇÃO DE SUMÁRIOS NÃO ELABORADOS (COMPONENTE NÃO LETIVA)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.5999999046325684R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Cargo"
        '
        'txtCargo
        '
        Me.txtCargo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(4.5999999046325684R))
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.473342895507812R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.txtCargo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCargo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCargo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCargo.Style.Color = System.Drawing.Color.Black
        Me.txtCargo.Style.Font.Bold = False
        Me.txtCargo.Style.Font.Name = "Tahoma"
        Me.txtCargo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtCargo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCargo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargo.Value = ""
        '
        'txtData
        '
        Me.txtData.CanGrow = False
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R), Telerik.Reporting.Drawing.Unit.Cm(5.2999997138977051R))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2864580154418945R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.txtData.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtData.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtData.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtData.Style.Color = System.Drawing.Color.Black
        Me.txtData.Style.Font.Bold = False
        Me.txtData.Style.Font.Name = "Tahoma"
        Me.txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtData.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-2.8229424353654053E-10R), Telerik.Reporting.Drawing.Unit.Cm(5.2999997138977051R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513341188430786R), Telerik.Reporting.Drawing.Unit.Cm(0.56229144334793091R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Data"
        '
        'TextBox2
        '
        Me.TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6000003814697266R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.19980025291442871R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = " "
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.912083625793457R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999955296516418R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB132.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.29999986290931702R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.89687597751617432R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.89687597751617432R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'EB132
        '
        Me.DataSource = Me.ObjectDataSource1
        reportGroup1.GroupFooter = Me.GroupFooterSection1
        reportGroup1.GroupHeader = Me.GroupHeaderSection1
        reportGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Professor"))
        reportGroup1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {reportGroup1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB132"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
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
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents txtCargo As Telerik.Reporting.TextBox
    Private WithEvents txtData As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents Group1 As Telerik.Reporting.Group
    Private WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents txtProfessor As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Both detail cells share one formatting rule: RowNumber()%2 = 0 makes rows 2, 4 and 6 navy,
    ''' while rows 1, 3 and 5 keep the default color.
    ''' </summary>
    Private WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Private WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtData2 As Telerik.Reporting.TextBox
    Private WithEvents txtCargo2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Shows Now() in short-date form ({0:d}) beside the "Impresso em:" label, so the footer
    ''' carries the render date, not a date from the data.
    ''' </summary>
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
End Class
End Namespace
