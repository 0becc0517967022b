Namespace Relatorios.Alunos
Partial Class EB209c
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for Telerik Reporting designer support
    '''</summary>
    '''<remarks></remarks>
    Private Sub InitializeComponent()
        Dim group18 As Telerik.Reporting.Group
        Dim group As Telerik.Reporting.Group
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup
        Dim rowGroup As Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup
        Dim tableGroup3 As Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group9 = New Telerik.Reporting.TableGroup()
        group10 = New Telerik.Reporting.TableGroup()
        group12 = New Telerik.Reporting.TableGroup()
        group13 = New Telerik.Reporting.TableGroup()
        group16 = New Telerik.Reporting.TableGroup()
        group17 = New Telerik.Reporting.TableGroup()
        group14 = New Telerik.Reporting.TableGroup()
        group1 = New Telerik.Reporting.TableGroup()
        rowGroup = New Telerik.Reporting.TableGroup()
        group11 = New Telerik.Reporting.TableGroup()
        detailTableGroup = New Telerik.Reporting.TableGroup()
        tableGroup3 = New Telerik.Reporting.TableGroup()
        group15 = New Telerik.Reporting.TableGroup()
        group18 = New Telerik.Reporting.Group()
        group = New Telerik.Reporting.Group()
        styleRule2 = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina15 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina14 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina13 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina12 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina11 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina10 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina9 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina8 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina7 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina6 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina5 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina4 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina3 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina2 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina1 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtTituloRelatorio = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc1 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc2 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc3 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc4 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc5 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc6 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc7 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc8 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc9 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc10 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc11 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc12 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc13 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc14 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalDisc15 = New Telerik.Reporting.TextBox()
        Me.txtTotGlobalTotal = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox54, Me.txtDisciplina15, Me.txtDisciplina14, Me.txtDisciplina13, Me.txtDisciplina12, Me.txtDisciplina11, Me.txtDisciplina10, Me.txtDisciplina9, Me.txtDisciplina8, Me.txtDisciplina7, Me.txtDisciplina6, Me.txtDisciplina5, Me.txtDisciplina4, Me.txtDisciplina3, Me.txtDisciplina2, Me.txtDisciplina1, Me.TextBox72})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox54
        '
        Me.TextBox54.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.5588493347168R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1412498950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.TextBox54.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = "Total"
        '
        'txtDisciplina15
        '
        Me.txtDisciplina15.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.4588489532471R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina15.Name = "txtDisciplina15"
        Me.txtDisciplina15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina15.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina15.StyleName = ""
        '
        'txtDisciplina14
        '
        Me.txtDisciplina14.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.3588504791259R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina14.Name = "txtDisciplina14"
        Me.txtDisciplina14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina14.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina14.StyleName = ""
        '
        'txtDisciplina13
        '
        Me.txtDisciplina13.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2588500976563R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina13.Name = "txtDisciplina13"
        Me.txtDisciplina13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina13.StyleName = ""
        '
        'txtDisciplina12
        '
        Me.txtDisciplina12.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.1588497161865R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina12.Name = "txtDisciplina12"
        Me.txtDisciplina12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina12.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina12.StyleName = ""
        '
        'txtDisciplina11
        '
        Me.txtDisciplina11.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.0588493347168R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina11.Name = "txtDisciplina11"
        Me.txtDisciplina11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina11.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina11.StyleName = ""
        '
        'txtDisciplina10
        '
        Me.txtDisciplina10.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.9588489532471R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina10.Name = "txtDisciplina10"
        Me.txtDisciplina10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina10.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina10.StyleName = ""
        '
        'txtDisciplina9
        '
        Me.txtDisciplina9.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.8588485717773R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina9.Name = "txtDisciplina9"
        Me.txtDisciplina9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina9.StyleName = ""
        '
        'txtDisciplina8
        '
        Me.txtDisciplina8.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.7588481903076R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina8.Name = "txtDisciplina8"
        Me.txtDisciplina8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina8.StyleName = ""
        '
        'txtDisciplina7
        '
        Me.txtDisciplina7.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.6588478088379R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina7.Name = "txtDisciplina7"
        Me.txtDisciplina7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina7.StyleName = ""
        '
        'txtDisciplina6
        '
        Me.txtDisciplina6.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.55884838104248R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina6.Name = "txtDisciplina6"
        Me.txtDisciplina6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina6.StyleName = ""
        '
        'txtDisciplina5
        '
        Me.txtDisciplina5.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4588479995728R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina5.Name = "txtDisciplina5"
        Me.txtDisciplina5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina5.StyleName = ""
        '
        'txtDisciplina4
        '
        Me.txtDisciplina4.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3588476181031R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina4.Name = "txtDisciplina4"
        Me.txtDisciplina4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina4.StyleName = ""
        '
        'txtDisciplina3
        '
        Me.txtDisciplina3.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2588472366333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina3.Name = "txtDisciplina3"
        Me.txtDisciplina3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina3.StyleName = ""
        '
        'txtDisciplina2
        '
        Me.txtDisciplina2.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.1588468551636R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina2.Name = "txtDisciplina2"
        Me.txtDisciplina2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina2.StyleName = ""
        '
        'txtDisciplina1
        '
        Me.txtDisciplina1.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtDisciplina1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0588474273682R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina1.Name = "txtDisciplina1"
        Me.txtDisciplina1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.txtDisciplina1.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtDisciplina1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtDisciplina1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtDisciplina1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisciplina1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina1.StyleName = ""
        '
        'TextBox72
        '
        Me.TextBox72.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0223174672573805R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.036529541015625R), Telerik.Reporting.Drawing.Unit.Cm(0.56000000238418579R))
        Me.TextBox72.Value = " "
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5066586732864381R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.Acomodacoes"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(10.0629940032959R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0954166650772095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1412502527236938R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.55020809173583984R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.47624984383583069R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R)))
        Me.Table1.Body.SetCellContent(1, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(1, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(1, 3, Me.TextBox6)
        Me.Table1.Body.SetCellContent(1, 2, Me.TextBox9)
        Me.Table1.Body.SetCellContent(1, 9, Me.TextBox12)
        Me.Table1.Body.SetCellContent(1, 4, Me.TextBox15)
        Me.Table1.Body.SetCellContent(1, 8, Me.TextBox18)
        Me.Table1.Body.SetCellContent(1, 7, Me.TextBox22)
        Me.Table1.Body.SetCellContent(1, 6, Me.TextBox25)
        Me.Table1.Body.SetCellContent(1, 5, Me.TextBox28)
        Me.Table1.Body.SetCellContent(1, 10, Me.TextBox32)
        Me.Table1.Body.SetCellContent(1, 11, Me.TextBox35)
        Me.Table1.Body.SetCellContent(1, 12, Me.TextBox27)
        Me.Table1.Body.SetCellContent(1, 13, Me.TextBox34)
        Me.Table1.Body.SetCellContent(1, 16, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox7, 1, 17)
        Me.Table1.Body.SetCellContent(1, 14, Me.TextBox51)
        Me.Table1.Body.SetCellContent(1, 15, Me.TextBox55)
        Me.Table1.Body.SetCellContent(2, 0, Me.TextBox1)
        Me.Table1.Body.SetCellContent(2, 1, Me.TextBox37)
        Me.Table1.Body.SetCellContent(2, 2, Me.TextBox3)
        Me.Table1.Body.SetCellContent(2, 3, Me.TextBox8)
        Me.Table1.Body.SetCellContent(2, 4, Me.TextBox10)
        Me.Table1.Body.SetCellContent(2, 5, Me.TextBox11)
        Me.Table1.Body.SetCellContent(2, 6, Me.TextBox13)
        Me.Table1.Body.SetCellContent(2, 7, Me.TextBox14)
        Me.Table1.Body.SetCellContent(2, 8, Me.TextBox16)
        Me.Table1.Body.SetCellContent(2, 9, Me.TextBox17)
        Me.Table1.Body.SetCellContent(2, 10, Me.TextBox20)
        Me.Table1.Body.SetCellContent(2, 11, Me.TextBox21)
        Me.Table1.Body.SetCellContent(2, 12, Me.TextBox23)
        Me.Table1.Body.SetCellContent(2, 13, Me.TextBox24)
        Me.Table1.Body.SetCellContent(2, 14, Me.TextBox50)
        Me.Table1.Body.SetCellContent(2, 15, Me.TextBox52)
        Me.Table1.Body.SetCellContent(2, 16, Me.TextBox40)
        tableGroup.Name = "tableGroup"
        tableGroup1.Name = "tableGroup1"
        tableGroup2.Name = "group2"
        group3.Name = "tableGroup2"
        group4.Name = "group4"
        group8.Name = "group8"
        group7.Name = "group7"
        group6.Name = "group6"
        group5.Name = "group5"
        group9.Name = "group3"
        group10.Name = "group9"
        group12.Name = "group10"
        group13.Name = "group12"
        group16.Name = "group13"
        group17.Name = "group16"
        group14.Name = "group17"
        group1.Name = "group14"
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group8)
        Me.Table1.ColumnGroups.Add(group7)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group5)
        Me.Table1.ColumnGroups.Add(group9)
        Me.Table1.ColumnGroups.Add(group10)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnGroups.Add(group13)
        Me.Table1.ColumnGroups.Add(group16)
        Me.Table1.ColumnGroups.Add(group17)
        Me.Table1.ColumnGroups.Add(group14)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox9, Me.TextBox12, Me.TextBox15, Me.TextBox18, Me.TextBox22, Me.TextBox25, Me.TextBox28, Me.TextBox32, Me.TextBox35, Me.TextBox27, Me.TextBox34, Me.TextBox31, Me.TextBox7, Me.TextBox51, Me.TextBox55, Me.TextBox1, Me.TextBox37, Me.TextBox3, Me.TextBox8, Me.TextBox10, Me.TextBox11, Me.TextBox13, Me.TextBox14, Me.TextBox16, Me.TextBox17, Me.TextBox20, Me.TextBox21, Me.TextBox23, Me.TextBox24, Me.TextBox50, Me.TextBox52, Me.TextBox40})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020064989803358912R))
        Me.Table1.Name = "Table1"
        group11.Name = "group1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        rowGroup.ChildGroups.Add(group11)
        rowGroup.ChildGroups.Add(detailTableGroup)
        rowGroup.Name = "rowGroup"
        group15.Name = "group15"
        tableGroup3.ChildGroups.Add(group15)
        tableGroup3.Name = "group11"
        Me.Table1.RowGroups.Add(rowGroup)
        Me.Table1.RowGroups.Add(tableGroup3)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.6996784210205R), Telerik.Reporting.Drawing.Unit.Cm(1.5064579248428345R))
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.06298828125R), Telerik.Reporting.Drawing.Unit.Cm(0.47624990344047546R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Acomodacao"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0954161882400513R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina1"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina3"
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina2"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina9"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina4"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina8"
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox22.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina7"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox25.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina6"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina5"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina10"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina11"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina12"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina13"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1412498950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox31.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "= Fields.TotaisDisciplinas.Total"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699668884277344R), Telerik.Reporting.Drawing.Unit.Cm(0.55020827054977417R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.StyleName = ""
        Me.TextBox7.Value = "= ReportItem.parent.parent.DataObject.Grupo"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.47624996304512024R))
        Me.TextBox51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina14"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.47624993324279785R))
        Me.TextBox55.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "= Fields.TotaisDisciplinas.TotalAlunosDisciplina15"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0629940032959R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = ""
        Me.TextBox1.Value = "Total"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0954166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox37.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina1"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = ""
        Me.TextBox3.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina2"
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina3"
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina4"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina5"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina6"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina7"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina8"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox17.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina9"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000014543533325R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina10"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox21.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina11"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox23.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina12"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox24.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina13"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox50.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina14"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox52.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.TotalAlunosDisciplina15"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1412502527236938R), Telerik.Reporting.Drawing.Unit.Cm(0.48000001907348633R))
        Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.StyleName = ""
        Me.TextBox40.Value = "= ReportItem.parent.parent.DataObject.TotaisAgrupados.Total"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.txtTituloRelatorio, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtAnoLetivoTurma})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.6999998092651R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279145R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.[Default] = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4675078392028809R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279145R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.[Default] = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtTituloRelatorio
        '
        Me.txtTituloRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(2.8675076961517334R))
        Me.txtTituloRelatorio.Name = "txtTituloRelatorio"
        Me.txtTituloRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.099802017211914R), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358R))
        Me.txtTituloRelatorio.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloRelatorio.Style.Color = System.Drawing.Color.White
        Me.txtTituloRelatorio.Style.Font.Bold = True
        Me.txtTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.txtTituloRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTituloRelatorio.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.txtTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloRelatorio.Value = "ACOMODAÇÕES CURRICULARES (POR TURMA)"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtAnoLetivoTurma
        '
        Me.txtAnoLetivoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R), Telerik.Reporting.Drawing.Unit.Cm(2.8675076961517334R))
        Me.txtAnoLetivoTurma.Name = "txtAnoLetivoTurma"
        Me.txtAnoLetivoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.59959888458252R), Telerik.Reporting.Drawing.Unit.Cm(0.59999984502792358R))
        Me.txtAnoLetivoTurma.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtAnoLetivoTurma.Style.Color = System.Drawing.Color.White
        Me.txtAnoLetivoTurma.Style.Font.Bold = True
        Me.txtAnoLetivoTurma.Style.Font.Name = "Tahoma"
        Me.txtAnoLetivoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAnoLetivoTurma.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.txtAnoLetivoTurma.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.txtAnoLetivoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAnoLetivoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoTurma.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4294830560684204R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.TextBox19, Me.TextBox30})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.DarkGray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.Visible = True
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.12948241829872131R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.6205215454101R), Telerik.Reporting.Drawing.Unit.Cm(0.59979939460754395R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.12948241829872131R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtIDRelatorio.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(0.53822451829910278R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.791805267333984R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.620922088623047R), Telerik.Reporting.Drawing.Unit.Cm(0.12948241829872131R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.791790008544922R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.420924186706543R), Telerik.Reporting.Drawing.Unit.Cm(0.93842411041259766R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(152.79176330566406R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.95000070333480835R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Gray
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Impresso em:"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:d}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.95000070333480835R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.718750476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Gray
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Now()"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.73646599054336548R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtTotGlobalDisc1, Me.txtTotGlobalDisc2, Me.txtTotGlobalDisc3, Me.txtTotGlobalDisc4, Me.txtTotGlobalDisc5, Me.txtTotGlobalDisc6, Me.txtTotGlobalDisc7, Me.txtTotGlobalDisc8, Me.txtTotGlobalDisc9, Me.txtTotGlobalDisc10, Me.txtTotGlobalDisc11, Me.txtTotGlobalDisc12, Me.txtTotGlobalDisc13, Me.txtTotGlobalDisc14, Me.txtTotGlobalDisc15, Me.txtTotGlobalTotal})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21646611392498016R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.6996784210205R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        '
        'TextBox5
        '
        Me.TextBox5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0669403076172R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Style.Visible = True
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "Total global"
        '
        'txtTotGlobalDisc1
        '
        Me.txtTotGlobalDisc1.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0669403076172R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc1.Name = "txtTotGlobalDisc1"
        Me.txtTotGlobalDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc1.Style.Font.Bold = True
        Me.txtTotGlobalDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc1.StyleName = ""
        Me.txtTotGlobalDisc1.Value = ""
        '
        'txtTotGlobalDisc2
        '
        Me.txtTotGlobalDisc2.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.1665077209473R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc2.Name = "txtTotGlobalDisc2"
        Me.txtTotGlobalDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc2.Style.Font.Bold = True
        Me.txtTotGlobalDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc2.StyleName = ""
        Me.txtTotGlobalDisc2.Value = ""
        '
        'txtTotGlobalDisc3
        '
        Me.txtTotGlobalDisc3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2660751342773R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc3.Name = "txtTotGlobalDisc3"
        Me.txtTotGlobalDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc3.Style.Font.Bold = True
        Me.txtTotGlobalDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc3.StyleName = ""
        Me.txtTotGlobalDisc3.Value = ""
        '
        'txtTotGlobalDisc4
        '
        Me.txtTotGlobalDisc4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3656425476074R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc4.Name = "txtTotGlobalDisc4"
        Me.txtTotGlobalDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc4.Style.Font.Bold = True
        Me.txtTotGlobalDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc4.StyleName = ""
        Me.txtTotGlobalDisc4.Value = ""
        '
        'txtTotGlobalDisc5
        '
        Me.txtTotGlobalDisc5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.4652099609375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc5.Name = "txtTotGlobalDisc5"
        Me.txtTotGlobalDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc5.Style.Font.Bold = True
        Me.txtTotGlobalDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc5.StyleName = ""
        Me.txtTotGlobalDisc5.Value = ""
        '
        'txtTotGlobalDisc6
        '
        Me.txtTotGlobalDisc6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5647764205933R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc6.Name = "txtTotGlobalDisc6"
        Me.txtTotGlobalDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc6.Style.Font.Bold = True
        Me.txtTotGlobalDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc6.StyleName = ""
        Me.txtTotGlobalDisc6.Value = ""
        '
        'txtTotGlobalDisc7
        '
        Me.txtTotGlobalDisc7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.6643447875977R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc7.Name = "txtTotGlobalDisc7"
        Me.txtTotGlobalDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc7.Style.Font.Bold = True
        Me.txtTotGlobalDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc7.StyleName = ""
        Me.txtTotGlobalDisc7.Value = ""
        '
        'txtTotGlobalDisc8
        '
        Me.txtTotGlobalDisc8.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.763912200927734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc8.Name = "txtTotGlobalDisc8"
        Me.txtTotGlobalDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc8.Style.Font.Bold = True
        Me.txtTotGlobalDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc8.StyleName = ""
        Me.txtTotGlobalDisc8.Value = ""
        '
        'txtTotGlobalDisc9
        '
        Me.txtTotGlobalDisc9.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.863479614257812R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc9.Name = "txtTotGlobalDisc9"
        Me.txtTotGlobalDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc9.Style.Font.Bold = True
        Me.txtTotGlobalDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc9.StyleName = ""
        Me.txtTotGlobalDisc9.Value = ""
        '
        'txtTotGlobalDisc10
        '
        Me.txtTotGlobalDisc10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.9630451202393R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc10.Name = "txtTotGlobalDisc10"
        Me.txtTotGlobalDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc10.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc10.Style.Font.Bold = True
        Me.txtTotGlobalDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc10.StyleName = ""
        Me.txtTotGlobalDisc10.Value = ""
        '
        'txtTotGlobalDisc11
        '
        Me.txtTotGlobalDisc11.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.0626125335693R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc11.Name = "txtTotGlobalDisc11"
        Me.txtTotGlobalDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc11.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc11.Style.Font.Bold = True
        Me.txtTotGlobalDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc11.StyleName = ""
        Me.txtTotGlobalDisc11.Value = ""
        '
        'txtTotGlobalDisc12
        '
        Me.txtTotGlobalDisc12.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.1621799468994R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc12.Name = "txtTotGlobalDisc12"
        Me.txtTotGlobalDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc12.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc12.Style.Font.Bold = True
        Me.txtTotGlobalDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc12.StyleName = ""
        Me.txtTotGlobalDisc12.Value = ""
        '
        'txtTotGlobalDisc13
        '
        Me.txtTotGlobalDisc13.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2617473602295R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc13.Name = "txtTotGlobalDisc13"
        Me.txtTotGlobalDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc13.Style.Font.Bold = True
        Me.txtTotGlobalDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc13.StyleName = ""
        Me.txtTotGlobalDisc13.Value = ""
        '
        'txtTotGlobalDisc14
        '
        Me.txtTotGlobalDisc14.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.3613147735596R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc14.Name = "txtTotGlobalDisc14"
        Me.txtTotGlobalDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc14.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc14.Style.Font.Bold = True
        Me.txtTotGlobalDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc14.StyleName = ""
        Me.txtTotGlobalDisc14.Value = ""
        '
        'txtTotGlobalDisc15
        '
        Me.txtTotGlobalDisc15.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalDisc15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.4608821868896R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalDisc15.Name = "txtTotGlobalDisc15"
        Me.txtTotGlobalDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0995672941207886R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalDisc15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc15.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalDisc15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalDisc15.Style.Font.Bold = True
        Me.txtTotGlobalDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalDisc15.StyleName = ""
        Me.txtTotGlobalDisc15.Value = ""
        '
        'txtTotGlobalTotal
        '
        Me.txtTotGlobalTotal.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtTotGlobalTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.5604496002197R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTotGlobalTotal.Name = "txtTotGlobalTotal"
        Me.txtTotGlobalTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1395509243011475R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.txtTotGlobalTotal.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtTotGlobalTotal.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtTotGlobalTotal.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtTotGlobalTotal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalTotal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalTotal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotGlobalTotal.Style.Font.Bold = True
        Me.txtTotGlobalTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTotGlobalTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotGlobalTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotGlobalTotal.StyleName = ""
        Me.txtTotGlobalTotal.Value = ""
        '
        'EB209c
        '
        Me.DataSource = Me.ObjectDataSource1
        '
        'group18
        '
        group18.GroupFooter = Me.groupFooterSection1
        group18.GroupHeader = Me.groupHeaderSection1
        group18.Name = "group18"
        '
        'group
        '
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Grupo"))
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group18, group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB203"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0010070800781R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
