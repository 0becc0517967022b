Partial Class SubReportPautaAgrupada
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtCol1 = New Telerik.Reporting.TextBox()
        Me.txtCol2 = New Telerik.Reporting.TextBox()
        Me.txtCol3 = New Telerik.Reporting.TextBox()
        Me.txtCol4 = New Telerik.Reporting.TextBox()
        Me.txtCol5 = New Telerik.Reporting.TextBox()
        Me.txtCol6 = New Telerik.Reporting.TextBox()
        Me.txtCol7 = New Telerik.Reporting.TextBox()
        Me.txtCol8 = New Telerik.Reporting.TextBox()
        Me.txtCol9 = New Telerik.Reporting.TextBox()
        Me.txtCol10 = New Telerik.Reporting.TextBox()
        Me.txtCol11 = New Telerik.Reporting.TextBox()
        Me.txtCol12 = New Telerik.Reporting.TextBox()
        Me.txtCol13 = New Telerik.Reporting.TextBox()
        Me.txtCol14 = New Telerik.Reporting.TextBox()
        Me.txtCol15 = New Telerik.Reporting.TextBox()
        Me.txtCol16 = New Telerik.Reporting.TextBox()
        Me.txtCol17 = New Telerik.Reporting.TextBox()
        Me.txtCol18 = New Telerik.Reporting.TextBox()
        Me.txtCol19 = New Telerik.Reporting.TextBox()
        Me.txtCol20 = New Telerik.Reporting.TextBox()
        Me.PanelHeaderComSombreado = New Telerik.Reporting.Panel()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.txtCol_1 = New Telerik.Reporting.TextBox()
        Me.txtCol_2 = New Telerik.Reporting.TextBox()
        Me.txtCol_3 = New Telerik.Reporting.TextBox()
        Me.txtCol_4 = New Telerik.Reporting.TextBox()
        Me.txtCol_5 = New Telerik.Reporting.TextBox()
        Me.txtCol_6 = New Telerik.Reporting.TextBox()
        Me.txtCol_7 = New Telerik.Reporting.TextBox()
        Me.txtCol_8 = New Telerik.Reporting.TextBox()
        Me.txtCol_9 = New Telerik.Reporting.TextBox()
        Me.txtCol_10 = New Telerik.Reporting.TextBox()
        Me.txtCol_11 = New Telerik.Reporting.TextBox()
        Me.txtCol_12 = New Telerik.Reporting.TextBox()
        Me.txtCol_13 = New Telerik.Reporting.TextBox()
        Me.txtCol_14 = New Telerik.Reporting.TextBox()
        Me.txtCol_15 = New Telerik.Reporting.TextBox()
        Me.txtCol_16 = New Telerik.Reporting.TextBox()
        Me.txtCol_17 = New Telerik.Reporting.TextBox()
        Me.txtCol_18 = New Telerik.Reporting.TextBox()
        Me.txtCol_19 = New Telerik.Reporting.TextBox()
        Me.txtCol_20 = New Telerik.Reporting.TextBox()
        Me.PanelHeaderSemSombreado = New Telerik.Reporting.Panel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1798762083053589R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nº"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.522231101989746R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Nome"
        '
        'txtCol1
        '
        Me.txtCol1.Multiline = True
        Me.txtCol1.Name = "txtCol1"
        Me.txtCol1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol1.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol1.Style.Color = System.Drawing.Color.Navy
        Me.txtCol1.Style.Font.Bold = False
        Me.txtCol1.Style.Font.Name = "Arial"
        Me.txtCol1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtCol1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtCol1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol1.Value = ""
        '
        'txtCol2
        '
        Me.txtCol2.Multiline = True
        Me.txtCol2.Name = "txtCol2"
        Me.txtCol2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol2.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol2.Style.Color = System.Drawing.Color.Navy
        Me.txtCol2.Style.Font.Bold = False
        Me.txtCol2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol2.Value = ""
        '
        'txtCol3
        '
        Me.txtCol3.Multiline = True
        Me.txtCol3.Name = "txtCol3"
        Me.txtCol3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol3.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol3.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol3.Style.Color = System.Drawing.Color.Navy
        Me.txtCol3.Style.Font.Bold = False
        Me.txtCol3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol3.Value = ""
        '
        'txtCol4
        '
        Me.txtCol4.Multiline = True
        Me.txtCol4.Name = "txtCol4"
        Me.txtCol4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol4.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol4.Style.Color = System.Drawing.Color.Navy
        Me.txtCol4.Style.Font.Bold = False
        Me.txtCol4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol4.Value = ""
        '
        'txtCol5
        '
        Me.txtCol5.Multiline = True
        Me.txtCol5.Name = "txtCol5"
        Me.txtCol5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol5.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol5.Style.Color = System.Drawing.Color.Navy
        Me.txtCol5.Style.Font.Bold = False
        Me.txtCol5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol5.Value = ""
        '
        'txtCol6
        '
        Me.txtCol6.Multiline = True
        Me.txtCol6.Name = "txtCol6"
        Me.txtCol6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol6.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol6.Style.Color = System.Drawing.Color.Navy
        Me.txtCol6.Style.Font.Bold = False
        Me.txtCol6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol6.Value = ""
        '
        'txtCol7
        '
        Me.txtCol7.Multiline = True
        Me.txtCol7.Name = "txtCol7"
        Me.txtCol7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol7.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol7.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol7.Style.Color = System.Drawing.Color.Navy
        Me.txtCol7.Style.Font.Bold = False
        Me.txtCol7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol7.Value = ""
        '
        'txtCol8
        '
        Me.txtCol8.Multiline = True
        Me.txtCol8.Name = "txtCol8"
        Me.txtCol8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol8.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol8.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol8.Style.Color = System.Drawing.Color.Navy
        Me.txtCol8.Style.Font.Bold = False
        Me.txtCol8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol8.Value = ""
        '
        'txtCol9
        '
        Me.txtCol9.Multiline = True
        Me.txtCol9.Name = "txtCol9"
        Me.txtCol9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol9.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol9.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol9.Style.Color = System.Drawing.Color.Navy
        Me.txtCol9.Style.Font.Bold = False
        Me.txtCol9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol9.Value = ""
        '
        'txtCol10
        '
        Me.txtCol10.Multiline = True
        Me.txtCol10.Name = "txtCol10"
        Me.txtCol10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol10.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol10.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol10.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol10.Style.Color = System.Drawing.Color.Navy
        Me.txtCol10.Style.Font.Bold = False
        Me.txtCol10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol10.Style.Visible = True
        Me.txtCol10.Value = ""
        '
        'txtCol11
        '
        Me.txtCol11.Multiline = True
        Me.txtCol11.Name = "txtCol11"
        Me.txtCol11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099884271621704R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol11.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol11.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol11.Style.Color = System.Drawing.Color.Navy
        Me.txtCol11.Style.Font.Bold = False
        Me.txtCol11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol11.Style.Visible = True
        Me.txtCol11.Value = ""
        '
        'txtCol12
        '
        Me.txtCol12.Multiline = True
        Me.txtCol12.Name = "txtCol12"
        Me.txtCol12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099884271621704R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol12.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol12.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol12.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol12.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol12.Style.Color = System.Drawing.Color.Navy
        Me.txtCol12.Style.Font.Bold = False
        Me.txtCol12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol12.Style.Visible = True
        Me.txtCol12.Value = ""
        '
        'txtCol13
        '
        Me.txtCol13.Multiline = True
        Me.txtCol13.Name = "txtCol13"
        Me.txtCol13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol13.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol13.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol13.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol13.Style.Color = System.Drawing.Color.Navy
        Me.txtCol13.Style.Font.Bold = False
        Me.txtCol13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol13.Style.Visible = True
        Me.txtCol13.Value = ""
        '
        'txtCol14
        '
        Me.txtCol14.Multiline = True
        Me.txtCol14.Name = "txtCol14"
        Me.txtCol14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol14.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol14.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol14.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol14.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol14.Style.Color = System.Drawing.Color.Navy
        Me.txtCol14.Style.Font.Bold = False
        Me.txtCol14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol14.Style.Visible = True
        Me.txtCol14.Value = ""
        '
        'txtCol15
        '
        Me.txtCol15.Multiline = True
        Me.txtCol15.Name = "txtCol15"
        Me.txtCol15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol15.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol15.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtCol15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol15.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol15.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol15.Style.Color = System.Drawing.Color.Navy
        Me.txtCol15.Style.Font.Bold = False
        Me.txtCol15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol15.Style.Visible = True
        Me.txtCol15.Value = ""
        '
        'txtCol16
        '
        Me.txtCol16.Name = "txtCol16"
        Me.txtCol16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol16.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol16.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol16.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol16.Style.Color = System.Drawing.Color.Navy
        Me.txtCol16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol16.StyleName = ""
        '
        'txtCol17
        '
        Me.txtCol17.Name = "txtCol17"
        Me.txtCol17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol17.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol17.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol17.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol17.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol17.Style.Color = System.Drawing.Color.Navy
        Me.txtCol17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol17.StyleName = ""
        '
        'txtCol18
        '
        Me.txtCol18.Name = "txtCol18"
        Me.txtCol18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol18.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol18.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol18.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol18.Style.Color = System.Drawing.Color.Navy
        Me.txtCol18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol18.StyleName = ""
        '
        'txtCol19
        '
        Me.txtCol19.Name = "txtCol19"
        Me.txtCol19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol19.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol19.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol19.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol19.Style.Color = System.Drawing.Color.Navy
        Me.txtCol19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol19.StyleName = ""
        '
        'txtCol20
        '
        Me.txtCol20.Name = "txtCol20"
        Me.txtCol20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtCol20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtCol20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtCol20.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtCol20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtCol20.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtCol20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtCol20.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCol20.Style.Color = System.Drawing.Color.Navy
        Me.txtCol20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCol20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCol20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCol20.StyleName = ""
        '
        'PanelHeaderComSombreado
        '
        Me.PanelHeaderComSombreado.Name = "PanelHeaderComSombreado"
        Me.PanelHeaderComSombreado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.997695922851562R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.PanelHeaderComSombreado.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.PanelHeaderComSombreado.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.PanelHeaderComSombreado.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.PanelHeaderComSombreado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.PanelHeaderComSombreado.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4112499952316284R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.Linhas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1798762083053589R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.522231101989746R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998845100402832R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0998848676681519R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.39999994635581971R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox77)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox27)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox29)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox31)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox33)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox11)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
End Class
