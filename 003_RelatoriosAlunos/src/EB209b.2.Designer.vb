Namespace Relatorios.Alunos
Partial Public Class EB209b
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtAluno27 = New Telerik.Reporting.TextBox()
        Me.txtAluno26 = New Telerik.Reporting.TextBox()
        Me.txtAluno25 = New Telerik.Reporting.TextBox()
        Me.txtAluno24 = New Telerik.Reporting.TextBox()
        Me.txtAluno23 = New Telerik.Reporting.TextBox()
        Me.txtAluno22 = New Telerik.Reporting.TextBox()
        Me.txtAluno21 = New Telerik.Reporting.TextBox()
        Me.txtAluno20 = New Telerik.Reporting.TextBox()
        Me.txtAluno19 = New Telerik.Reporting.TextBox()
        Me.txtAluno18 = New Telerik.Reporting.TextBox()
        Me.txtAluno17 = New Telerik.Reporting.TextBox()
        Me.txtAluno16 = New Telerik.Reporting.TextBox()
        Me.txtAluno15 = New Telerik.Reporting.TextBox()
        Me.txtAluno14 = New Telerik.Reporting.TextBox()
        Me.txtAluno13 = New Telerik.Reporting.TextBox()
        Me.txtAluno12 = New Telerik.Reporting.TextBox()
        Me.txtAluno11 = New Telerik.Reporting.TextBox()
        Me.txtAluno10 = New Telerik.Reporting.TextBox()
        Me.txtAluno9 = New Telerik.Reporting.TextBox()
        Me.txtAluno8 = New Telerik.Reporting.TextBox()
        Me.txtAluno7 = New Telerik.Reporting.TextBox()
        Me.txtAluno6 = New Telerik.Reporting.TextBox()
        Me.txtAluno5 = New Telerik.Reporting.TextBox()
        Me.txtAluno4 = New Telerik.Reporting.TextBox()
        Me.txtAluno3 = New Telerik.Reporting.TextBox()
        Me.txtAluno2 = New Telerik.Reporting.TextBox()
        Me.txtAluno1 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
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
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtTituloRelatorio = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox()
        Me.txtNomeDaDisciplina = New Telerik.Reporting.TextBox()
        Me.lblTurma = New Telerik.Reporting.TextBox()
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
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.txtAluno27, Me.txtAluno26, Me.txtAluno25, Me.txtAluno24, Me.txtAluno23, Me.txtAluno22, Me.txtAluno21, Me.txtAluno20, Me.txtAluno19, Me.txtAluno18, Me.txtAluno17, Me.txtAluno16, Me.txtAluno15, Me.txtAluno14, Me.txtAluno13, Me.txtAluno12, Me.txtAluno11, Me.txtAluno10, Me.txtAluno9, Me.txtAluno8, Me.txtAluno7, Me.txtAluno6, Me.txtAluno5, Me.txtAluno4, Me.txtAluno3, Me.txtAluno2, Me.txtAluno1, Me.TextBox83})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox26
        '
        Me.TextBox26.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.87635040283203R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8237506747245789R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "Total"
        '
        'txtAluno27
        '
        Me.txtAluno27.Angle = 270.0R
        Me.txtAluno27.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.256349563598633R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno27.Name = "txtAluno27"
        Me.txtAluno27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno27.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno27.StyleName = ""
        '
        'txtAluno26
        '
        Me.txtAluno26.Angle = 270.0R
        Me.txtAluno26.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.636350631713867R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno26.Name = "txtAluno26"
        Me.txtAluno26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno26.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno26.StyleName = ""
        '
        'txtAluno25
        '
        Me.txtAluno25.Angle = 270.0R
        Me.txtAluno25.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.01634979248047R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno25.Name = "txtAluno25"
        Me.txtAluno25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno25.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno25.StyleName = ""
        '
        'txtAluno24
        '
        Me.txtAluno24.Angle = 270.0R
        Me.txtAluno24.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.396350860595703R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno24.Name = "txtAluno24"
        Me.txtAluno24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno24.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno24.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno24.StyleName = ""
        '
        'txtAluno23
        '
        Me.txtAluno23.Angle = 270.0R
        Me.txtAluno23.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.776350021362305R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno23.Name = "txtAluno23"
        Me.txtAluno23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno23.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno23.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno23.StyleName = ""
        '
        'txtAluno22
        '
        Me.txtAluno22.Angle = 270.0R
        Me.txtAluno22.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.15635108947754R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno22.Name = "txtAluno22"
        Me.txtAluno22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno22.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno22.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno22.StyleName = ""
        '
        'txtAluno21
        '
        Me.txtAluno21.Angle = 270.0R
        Me.txtAluno21.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.53635025024414R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno21.Name = "txtAluno21"
        Me.txtAluno21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno21.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno21.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno21.StyleName = ""
        '
        'txtAluno20
        '
        Me.txtAluno20.Angle = 270.0R
        Me.txtAluno20.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.916351318359375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno20.Name = "txtAluno20"
        Me.txtAluno20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno20.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno20.StyleName = ""
        '
        'txtAluno19
        '
        Me.txtAluno19.Angle = 270.0R
        Me.txtAluno19.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.296350479125977R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno19.Name = "txtAluno19"
        Me.txtAluno19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno19.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno19.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno19.StyleName = ""
        '
        'txtAluno18
        '
        Me.txtAluno18.Angle = 270.0R
        Me.txtAluno18.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.676349639892578R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno18.Name = "txtAluno18"
        Me.txtAluno18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno18.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno18.StyleName = ""
        '
        'txtAluno17
        '
        Me.txtAluno17.Angle = 270.0R
        Me.txtAluno17.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.056350708007812R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno17.Name = "txtAluno17"
        Me.txtAluno17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno17.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno17.StyleName = ""
        '
        'txtAluno16
        '
        Me.txtAluno16.Angle = 270.0R
        Me.txtAluno16.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.436349868774414R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno16.Name = "txtAluno16"
        Me.txtAluno16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno16.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno16.StyleName = ""
        '
        'txtAluno15
        '
        Me.txtAluno15.Angle = 270.0R
        Me.txtAluno15.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.81635093688965R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno15.Name = "txtAluno15"
        Me.txtAluno15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno15.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno15.StyleName = ""
        '
        'txtAluno14
        '
        Me.txtAluno14.Angle = 270.0R
        Me.txtAluno14.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.19635009765625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno14.Name = "txtAluno14"
        Me.txtAluno14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno14.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno14.StyleName = ""
        '
        'txtAluno13
        '
        Me.txtAluno13.Angle = 270.0R
        Me.txtAluno13.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.576351165771484R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno13.Name = "txtAluno13"
        Me.txtAluno13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno13.StyleName = ""
        '
        'txtAluno12
        '
        Me.txtAluno12.Angle = 270.0R
        Me.txtAluno12.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.956350326538086R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno12.Name = "txtAluno12"
        Me.txtAluno12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno12.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno12.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno12.StyleName = ""
        '
        'txtAluno11
        '
        Me.txtAluno11.Angle = 270.0R
        Me.txtAluno11.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.33635139465332R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno11.Name = "txtAluno11"
        Me.txtAluno11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno11.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno11.StyleName = ""
        '
        'txtAluno10
        '
        Me.txtAluno10.Angle = 270.0R
        Me.txtAluno10.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.716350555419922R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno10.Name = "txtAluno10"
        Me.txtAluno10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno10.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno10.StyleName = ""
        '
        'txtAluno9
        '
        Me.txtAluno9.Angle = 270.0R
        Me.txtAluno9.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.09635066986084R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno9.Name = "txtAluno9"
        Me.txtAluno9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno9.StyleName = ""
        '
        'txtAluno8
        '
        Me.txtAluno8.Angle = 270.0R
        Me.txtAluno8.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.476350784301758R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno8.Name = "txtAluno8"
        Me.txtAluno8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno8.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno8.StyleName = ""
        '
        'txtAluno7
        '
        Me.txtAluno7.Angle = 270.0R
        Me.txtAluno7.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.856350898742676R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno7.Name = "txtAluno7"
        Me.txtAluno7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno7.StyleName = ""
        '
        'txtAluno6
        '
        Me.txtAluno6.Angle = 270.0R
        Me.txtAluno6.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.236351013183594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno6.Name = "txtAluno6"
        Me.txtAluno6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno6.StyleName = ""
        '
        'txtAluno5
        '
        Me.txtAluno5.Angle = 270.0R
        Me.txtAluno5.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.616351127624512R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno5.Name = "txtAluno5"
        Me.txtAluno5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno5.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno5.StyleName = ""
        '
        'txtAluno4
        '
        Me.txtAluno4.Angle = 270.0R
        Me.txtAluno4.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.99635124206543R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno4.Name = "txtAluno4"
        Me.txtAluno4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno4.StyleName = ""
        '
        'txtAluno3
        '
        Me.txtAluno3.Angle = 270.0R
        Me.txtAluno3.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtAluno3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.376350402832031R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAluno3.Name = "txtAluno3"
        Me.txtAluno3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(1.159999966621399R))
        Me.txtAluno3.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtAluno3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.txtAluno3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAluno3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAluno3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAluno3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAluno3.StyleName = ""
        '
        'txtAluno2
        '
        Me.txtAluno2.Angle = 270.0R
        Me.txtAluno2.Docking = Telerik.Reporting.DockingStyle.Right
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
