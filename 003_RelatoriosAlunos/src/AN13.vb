Namespace Relatorios.Alunos
Partial Public Class AN13
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim textBoxStyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox316 = New Telerik.Reporting.TextBox()
        Me.TextBox320 = New Telerik.Reporting.TextBox()
        Me.TextBox324 = New Telerik.Reporting.TextBox()
        Me.TextBox328 = New Telerik.Reporting.TextBox()
        Me.TextBox332 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "N.º"
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox316.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox316.Style.Color = System.Drawing.Color.Navy
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "NOME"
        '
        'TextBox320
        '
        Me.TextBox320.Multiline = False
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox320.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox320.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox320.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox320.Style.Color = System.Drawing.Color.Navy
        Me.TextBox320.Style.Font.Bold = False
        Me.TextBox320.Style.Font.Name = "Arial"
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox320.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox320.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "= Fields.Cabecalho1"
        '
        'TextBox324
        '
        Me.TextBox324.Multiline = False
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox324.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox324.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox324.Style.Color = System.Drawing.Color.Navy
        Me.TextBox324.Style.Font.Bold = False
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "= Fields.Cabecalho2"
        '
        'TextBox328
        '
        Me.TextBox328.Multiline = False
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox328.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox328.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox328.Style.Color = System.Drawing.Color.Navy
        Me.TextBox328.Style.Font.Bold = False
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "= Fields.Cabecalho3"
        '
        'TextBox332
        '
        Me.TextBox332.Multiline = False
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox332.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox332.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox332.Style.Color = System.Drawing.Color.Navy
        Me.TextBox332.Style.Font.Bold = False
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= Fields.Cabecalho4"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "N.º"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "NOME"
        '
        'TextBox18
        '
        Me.TextBox18.Multiline = False
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Name = "Arial"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.Cabecalho5"
        '
        'TextBox19
        '
        Me.TextBox19.Multiline = False
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.Cabecalho6"
        '
        'TextBox20
        '
        Me.TextBox20.Multiline = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox20.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Cabecalho7"
        '
        'TextBox21
        '
        Me.TextBox21.Multiline = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.Cabecalho8"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "N.º"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "NOME"
        '
        'TextBox30
        '
        Me.TextBox30.Multiline = False
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox30.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Name = "Arial"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.Cabecalho9"
        '
        'TextBox31
        '
        Me.TextBox31.Multiline = False
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= Fields.Cabecalho10"
        '
        'TextBox34
        '
        Me.TextBox34.Multiline = False
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.Cabecalho11"
        '
        'TextBox36
        '
        Me.TextBox36.Multiline = False
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.Cabecalho12"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.37041497230529785R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupFooterSection1.Style.Visible = False
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.GroupHeaderSection1.KeepTogether = True
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        '
        'Table3
        '
        Me.Table3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Notas")})
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268750429153442R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.2618818283081055R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox90)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox179)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox186)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox180)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox187)
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox8)
        TableGroup2.Name = "group1"
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "group"
        TableGroup1.ReportItem = Me.TextBox7
        TableGroup4.Name = "Group2"
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.ReportItem = Me.TextBox316
        TableGroup6.Name = "Group77"
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "Group76"
        TableGroup5.ReportItem = Me.TextBox320
        TableGroup8.Name = "Group4"
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group3"
        TableGroup7.ReportItem = Me.TextBox324
        TableGroup10.Name = "Group10"
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "Group9"
        TableGroup9.ReportItem = Me.TextBox328
        TableGroup12.Name = "Group16"
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group15"
        TableGroup11.ReportItem = Me.TextBox332
        Me.Table3.ColumnGroups.Add(TableGroup1)
        Me.Table3.ColumnGroups.Add(TableGroup3)
        Me.Table3.ColumnGroups.Add(TableGroup5)
        Me.Table3.ColumnGroups.Add(TableGroup7)
        Me.Table3.ColumnGroups.Add(TableGroup9)
        Me.Table3.ColumnGroups.Add(TableGroup11)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox90, Me.TextBox179, Me.TextBox186, Me.TextBox180, Me.TextBox187, Me.TextBox8, Me.TextBox7, Me.TextBox316, Me.TextBox320, Me.TextBox324, Me.TextBox328, Me.TextBox332})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup13.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(TableGroup13)
        Me.Table3.RowHeadersPrintOnEveryPage = False
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98875617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.8999998569488525R))
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox90.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox90.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox90.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.TextWrap = False
        Me.TextBox90.Value = "= Fields.Nome"
        '
        'TextBox179
        '
        Me.TextBox179.CanGrow = False
        Me.TextBox179.CanShrink = False
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox179.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox179.Style.Font.Bold = False
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox179.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox179.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox179.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.TextWrap = False
        Me.TextBox179.Value = "= Fields.Nota1"
        '
        'TextBox186
        '
        Me.TextBox186.CanGrow = False
        Me.TextBox186.CanShrink = False
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox186.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox186.Style.Font.Bold = False
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox186.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.TextWrap = False
        Me.TextBox186.Value = "= Fields.Nota2"
        '
        'TextBox180
        '
        Me.TextBox180.CanGrow = False
        Me.TextBox180.CanShrink = False
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox180.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox180.Style.Font.Bold = False
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.TextWrap = False
        Me.TextBox180.Value = "= Fields.Nota3"
        '
        'TextBox187
        '
        Me.TextBox187.CanGrow = False
        Me.TextBox187.CanShrink = False
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox187.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox187.Style.Font.Bold = False
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox187.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox187.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.TextWrap = False
        Me.TextBox187.Value = "= Fields.Nota4"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "=Fields.Numero"
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.37041664123535156R)
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupFooterSection2.Style.Visible = False
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.GroupHeaderSection2.KeepTogether = False
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection2.Style.Visible = False
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.GroupFooterSection3.Style.Visible = False
        '
        'FormattingRule1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.aMaisDe4Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.StopIfTrue = True
        FormattingRule1.Style.Visible = False
        '
        'GroupHeaderSection3
        '
        Me.GroupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R)
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.GroupHeaderSection3.KeepTogether = True
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.GroupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.GroupHeaderSection3.Style.Visible = True
        '
        'Table1
        '
        Me.Table1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Notas")})
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268750429153442R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.261882305145264R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox15)
        TableGroup15.Name = "group1"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "group"
        TableGroup14.ReportItem = Me.TextBox16
        TableGroup17.Name = "Group2"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.ReportItem = Me.TextBox17
        TableGroup19.Name = "Group77"
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "Group76"
        TableGroup18.ReportItem = Me.TextBox18
        TableGroup21.Name = "Group4"
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "Group3"
        TableGroup20.ReportItem = Me.TextBox19
        TableGroup23.Name = "Group10"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "Group9"
        TableGroup22.ReportItem = Me.TextBox20
        TableGroup25.Name = "Group16"
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group15"
        TableGroup24.ReportItem = Me.TextBox21
        Me.Table1.ColumnGroups.Add(TableGroup14)
        Me.Table1.ColumnGroups.Add(TableGroup16)
        Me.Table1.ColumnGroups.Add(TableGroup18)
        Me.Table1.ColumnGroups.Add(TableGroup20)
        Me.Table1.ColumnGroups.Add(TableGroup22)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup26.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup26.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroup26)
        Me.Table1.RowHeadersPrintOnEveryPage = False
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98875617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.8999998569488525R))
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "= Fields.Nome"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.CanShrink = False
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox11.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "= Fields.Nota5"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.CanShrink = False
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox12.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.TextWrap = False
        Me.TextBox12.Value = "= Fields.Nota6"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.CanShrink = False
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox13.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = False
        Me.TextBox13.Value = "= Fields.Nota7"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.CanShrink = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox14.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.TextWrap = False
        Me.TextBox14.Value = "= Fields.Nota8"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "=Fields.Numero"
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6651992797851562R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.Panel1})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        Me.GroupFooterSection4.Style.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.29749152064323425R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Value = "Observações:"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.7976919412612915R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(2.59999942779541R))
        '
        'TextBox40
        '
        Me.TextBox40.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Value = "TextBox40"
        '
        'TextBox41
        '
        Me.TextBox41.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.999599814414978R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4993996620178223R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.999199628829956R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.959579467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Value = ""
        '
        'FormattingRule2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.aMaisDe8Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.StopIfTrue = True
        FormattingRule2.Style.Visible = False
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1998999118804932R)
        Me.GroupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.GroupHeaderSection4.KeepTogether = True
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.GroupHeaderSection4.Style.Visible = True
        '
        'Table2
        '
        Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Notas")})
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268750429153442R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.2618818283081055R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.15000057220459R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox23)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox25)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox27)
        TableGroup28.Name = "group1"
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.Name = "group"
        TableGroup27.ReportItem = Me.TextBox28
        TableGroup30.Name = "Group2"
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.ReportItem = Me.TextBox29
        TableGroup32.Name = "Group77"
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.Name = "Group76"
        TableGroup31.ReportItem = Me.TextBox30
        TableGroup34.Name = "Group4"
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Name = "Group3"
        TableGroup33.ReportItem = Me.TextBox31
        TableGroup36.Name = "Group10"
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "Group9"
        TableGroup35.ReportItem = Me.TextBox34
        TableGroup38.Name = "Group16"
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.Name = "Group15"
        TableGroup37.ReportItem = Me.TextBox36
        Me.Table2.ColumnGroups.Add(TableGroup27)
        Me.Table2.ColumnGroups.Add(TableGroup29)
        Me.Table2.ColumnGroups.Add(TableGroup31)
        Me.Table2.ColumnGroups.Add(TableGroup33)
        Me.Table2.ColumnGroups.Add(TableGroup35)
        Me.Table2.ColumnGroups.Add(TableGroup37)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox34, Me.TextBox36})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        TableGroup39.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup39.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup39)
        Me.Table2.RowHeadersPrintOnEveryPage = False
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98875617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.8999998569488525R))
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.261879920959473R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox22.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "= Fields.Nome"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.CanShrink = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox23.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox23.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "= Fields.Nota9"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.CanShrink = False
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox24.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "= Fields.Nota10"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = False
        Me.TextBox25.CanShrink = False
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox25.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.TextWrap = False
        Me.TextBox25.Value = "= Fields.Nota11"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.CanShrink = False
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.10000000149011612R)
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox26.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.TextWrap = False
        Me.TextBox26.Value = "= Fields.Nota12"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268749237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox27.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.05999999865889549R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "=Fields.Numero"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox2, Me.TextBox5, Me.TextBox4, Me.TextBox9, Me.TextBox3, Me.TextBox6, Me.TextBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtTitulo
        '
        Me.txtTitulo.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.100204467773438R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.922916412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtTitulo.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTitulo.Style.Color = System.Drawing.Color.White
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTitulo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "AVALIAÇÃO INTERCALAR"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999225139618R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.3174999952316284R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Value = " "
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5976080894470215R), Telerik.Reporting.Drawing.Unit.Cm(3.5911502838134766R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.402291297912598R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Escola"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.050178050994873R), Telerik.Reporting.Drawing.Unit.Cm(3.5911502838134766R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5443971157073975R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Escola"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "{Fields.Ano} - {Fields.Turma}"
        '
        'TextBox3
        '
        Me.TextBox3.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(91.00005340576172R), Telerik.Reporting.Drawing.Unit.Cm(0.5998996496200562R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "{Fields.AnoLetivo} - {Fields.Periodo}"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.899900436401367R), Telerik.Reporting.Drawing.Unit.Cm(4.299999713897705R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.086137771606445R), Telerik.Reporting.Drawing.Unit.Cm(0.500000536441803R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Disciplina"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.025416729971766472R), Telerik.Reporting.Drawing.Unit.Cm(4.299999713897705R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Disciplina"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3026081621646881R)
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.Visible = False
        '
        'TextBox112
        '
        Me.TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.50269889831543R), Telerik.Reporting.Drawing.Unit.Cm(0.2300000786781311R))
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox112.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox112.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox112.Style.Color = System.Drawing.Color.Navy
        Me.TextBox112.Style.Font.Bold = False
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "= Fields.Disc1"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.096874237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.6404166221618652R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998985528945923R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.Disc1"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.096874237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.6404166221618652R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998985528945923R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.Disc1"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59958267211914R), Telerik.Reporting.Drawing.Unit.Cm(1.6404166221618652R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999983310699463R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "MAC"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.59958267211914R), Telerik.Reporting.Drawing.Unit.Cm(1.6404166221618652R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999983310699463R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "CPP"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999983310699463R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "MAC"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.20010042190551758R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998985528945923R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox80.Style.Color = System.Drawing.Color.Navy
        Me.TextBox80.Style.Font.Bold = False
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "= Fields.Disc6"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.7000008821487427R))
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999983310699463R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Bold = False
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "CT"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(AN11.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4268791675567627R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.TextBox164, Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9268781542778015R))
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
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.9268781542778015R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.698124885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.05958615615963936R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.948957443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.026878204196691513R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9968838691711426R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.948957443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.4564611315727234R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.03708028793335R), Telerik.Reporting.Drawing.Unit.Cm(0.39667463302612305R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.8533361554145813R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.49834156036377R), Telerik.Reporting.Drawing.Unit.Cm(0.4118836522102356R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = "txtEmailEscola"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0.05958615615963936R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.948758125305176R), Telerik.Reporting.Drawing.Unit.Cm(0.7638679146766663R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'AN13
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Group2.GroupFooter = Me.GroupFooterSection2
        Group2.GroupHeader = Me.GroupHeaderSection2
        Group2.Name = "Group2"
        Group3.GroupFooter = Me.GroupFooterSection3
        Group3.GroupHeader = Me.GroupHeaderSection3
        Group3.Name = "Group3"
        Group4.GroupFooter = Me.GroupFooterSection4
        Group4.GroupHeader = Me.GroupHeaderSection4
        Group4.Name = "Group4"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.pageHeaderSection1, Me.detail, Me.PageFooterSection1})
        Me.Name = "RelatorioEB031"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        textBoxStyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        textBoxStyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        textBoxStyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {textBoxStyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(189.96882629394531R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
