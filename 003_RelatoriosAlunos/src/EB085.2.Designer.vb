Namespace Relatorios.Alunos
Partial Public Class EB085
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim formattingrule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim stylerule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.txtDia1 = New Telerik.Reporting.TextBox
        Me.txtDia2 = New Telerik.Reporting.TextBox
        Me.txtDia4 = New Telerik.Reporting.TextBox
        Me.txtDia3 = New Telerik.Reporting.TextBox
        Me.txtDia7 = New Telerik.Reporting.TextBox
        Me.txtDia8 = New Telerik.Reporting.TextBox
        Me.txtDia6 = New Telerik.Reporting.TextBox
        Me.txtDia5 = New Telerik.Reporting.TextBox
        Me.txtDia13 = New Telerik.Reporting.TextBox
        Me.txtDia14 = New Telerik.Reporting.TextBox
        Me.txtDia16 = New Telerik.Reporting.TextBox
        Me.txtDia15 = New Telerik.Reporting.TextBox
        Me.txtDia11 = New Telerik.Reporting.TextBox
        Me.txtDia12 = New Telerik.Reporting.TextBox
        Me.txtDia10 = New Telerik.Reporting.TextBox
        Me.txtDia9 = New Telerik.Reporting.TextBox
        Me.txtDia17 = New Telerik.Reporting.TextBox
        Me.txtDia19 = New Telerik.Reporting.TextBox
        Me.txtDia18 = New Telerik.Reporting.TextBox
        Me.txtDia22 = New Telerik.Reporting.TextBox
        Me.txtDia23 = New Telerik.Reporting.TextBox
        Me.txtDia21 = New Telerik.Reporting.TextBox
        Me.txtDia20 = New Telerik.Reporting.TextBox
        Me.TextBox32 = New Telerik.Reporting.TextBox
        Me.TextBox33 = New Telerik.Reporting.TextBox
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.txtDataDeXaY = New Telerik.Reporting.TextBox
        Me.txtAnoLetivoTurma = New Telerik.Reporting.TextBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.TextBox35 = New Telerik.Reporting.TextBox
        Me.TextBox36 = New Telerik.Reporting.TextBox
        Me.TextBox37 = New Telerik.Reporting.TextBox
        Me.TextBox38 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.TextBox40 = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.TextBox45 = New Telerik.Reporting.TextBox
        Me.TextBox46 = New Telerik.Reporting.TextBox
        Me.TextBox47 = New Telerik.Reporting.TextBox
        Me.TextBox48 = New Telerik.Reporting.TextBox
        Me.TextBox49 = New Telerik.Reporting.TextBox
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox51 = New Telerik.Reporting.TextBox
        Me.TextBox52 = New Telerik.Reporting.TextBox
        Me.TextBox53 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.TextBox57 = New Telerik.Reporting.TextBox
        Me.TextBox58 = New Telerik.Reporting.TextBox
        Me.TextBox59 = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.txtFaxEscola = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.txtEmailEscola = New Telerik.Reporting.TextBox
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox
        Me.TextBox60 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19990062713623047R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0499999523162842R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox9, Me.txtDia1, Me.txtDia2, Me.txtDia4, Me.txtDia3, Me.txtDia7, Me.txtDia8, Me.txtDia6, Me.txtDia5, Me.txtDia13, Me.txtDia14, Me.txtDia16, Me.txtDia15, Me.txtDia11, Me.txtDia12, Me.txtDia10, Me.txtDia9, Me.txtDia17, Me.txtDia19, Me.txtDia18, Me.txtDia22, Me.txtDia23, Me.txtDia21, Me.txtDia20, Me.TextBox32, Me.TextBox33})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.025000087916851044R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.574799060821533R), Telerik.Reporting.Drawing.Unit.Cm(0.9998999834060669R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "ALUNO"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5996991991996765R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "DIAS"
        '
        'txtDia1
        '
        Me.txtDia1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtDia1.Name = "txtDia1"
        Me.txtDia1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997992038726807R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia1.Style.Color = System.Drawing.Color.Navy
        Me.txtDia1.Style.Font.Bold = False
        Me.txtDia1.Style.Font.Name = "Tahoma"
        Me.txtDia1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia1.Value = ""
        '
        'txtDia2
        '
        Me.txtDia2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia2.Name = "txtDia2"
        Me.txtDia2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia2.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia2.Style.Color = System.Drawing.Color.Navy
        Me.txtDia2.Style.Font.Bold = False
        Me.txtDia2.Style.Font.Name = "Tahoma"
        Me.txtDia2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia2.Value = ""
        '
        'txtDia4
        '
        Me.txtDia4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia4.Name = "txtDia4"
        Me.txtDia4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997992634773254R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia4.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia4.Style.Color = System.Drawing.Color.Navy
        Me.txtDia4.Style.Font.Bold = False
        Me.txtDia4.Style.Font.Name = "Tahoma"
        Me.txtDia4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia4.Value = ""
        '
        'txtDia3
        '
        Me.txtDia3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia3.Name = "txtDia3"
        Me.txtDia3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997992634773254R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia3.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia3.Style.Color = System.Drawing.Color.Navy
        Me.txtDia3.Style.Font.Bold = False
        Me.txtDia3.Style.Font.Name = "Tahoma"
        Me.txtDia3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia3.Value = ""
        '
        'txtDia7
        '
        Me.txtDia7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtDia7.Name = "txtDia7"
        Me.txtDia7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia7.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia7.Style.Color = System.Drawing.Color.Navy
        Me.txtDia7.Style.Font.Bold = False
        Me.txtDia7.Style.Font.Name = "Tahoma"
        Me.txtDia7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia7.Value = ""
        '
        'txtDia8
        '
        Me.txtDia8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtDia8.Name = "txtDia8"
        Me.txtDia8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia8.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia8.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia8.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia8.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia8.Style.Color = System.Drawing.Color.Navy
        Me.txtDia8.Style.Font.Bold = False
        Me.txtDia8.Style.Font.Name = "Tahoma"
        Me.txtDia8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia8.Value = ""
        '
        'txtDia6
        '
        Me.txtDia6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.6000998020172119R))
        Me.txtDia6.Name = "txtDia6"
        Me.txtDia6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998016476631165R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia6.Style.Color = System.Drawing.Color.Navy
        Me.txtDia6.Style.Font.Bold = False
        Me.txtDia6.Style.Font.Name = "Tahoma"
        Me.txtDia6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia6.Value = ""
        '
        'txtDia5
        '
        Me.txtDia5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtDia5.Name = "txtDia5"
        Me.txtDia5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997984290122986R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia5.Style.Color = System.Drawing.Color.Navy
        Me.txtDia5.Style.Font.Bold = False
        Me.txtDia5.Style.Font.Name = "Tahoma"
        Me.txtDia5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia5.Value = ""
        '
        'txtDia13
        '
        Me.txtDia13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia13.Name = "txtDia13"
        Me.txtDia13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia13.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia13.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia13.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia13.Style.Color = System.Drawing.Color.Navy
        Me.txtDia13.Style.Font.Bold = False
        Me.txtDia13.Style.Font.Name = "Tahoma"
        Me.txtDia13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia13.Value = ""
        '
        'txtDia14
        '
        Me.txtDia14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia14.Name = "txtDia14"
        Me.txtDia14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia14.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia14.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia14.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia14.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia14.Style.Color = System.Drawing.Color.Navy
        Me.txtDia14.Style.Font.Bold = False
        Me.txtDia14.Style.Font.Name = "Tahoma"
        Me.txtDia14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia14.Value = ""
        '
        'txtDia16
        '
        Me.txtDia16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia16.Name = "txtDia16"
        Me.txtDia16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia16.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia16.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia16.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia16.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia16.Style.Color = System.Drawing.Color.Navy
        Me.txtDia16.Style.Font.Bold = False
        Me.txtDia16.Style.Font.Name = "Tahoma"
        Me.txtDia16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia16.Value = ""
        '
        'txtDia15
        '
        Me.txtDia15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia15.Name = "txtDia15"
        Me.txtDia15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia15.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia15.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia15.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia15.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia15.Style.Color = System.Drawing.Color.Navy
        Me.txtDia15.Style.Font.Bold = False
        Me.txtDia15.Style.Font.Name = "Tahoma"
        Me.txtDia15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia15.Value = ""
        '
        'txtDia11
        '
        Me.txtDia11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia11.Name = "txtDia11"
        Me.txtDia11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia11.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia11.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia11.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia11.Style.Color = System.Drawing.Color.Navy
        Me.txtDia11.Style.Font.Bold = False
        Me.txtDia11.Style.Font.Name = "Tahoma"
        Me.txtDia11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia11.Value = ""
        '
        'txtDia12
        '
        Me.txtDia12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia12.Name = "txtDia12"
        Me.txtDia12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia12.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia12.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia12.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia12.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia12.Style.Color = System.Drawing.Color.Navy
        Me.txtDia12.Style.Font.Bold = False
        Me.txtDia12.Style.Font.Name = "Tahoma"
        Me.txtDia12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia12.Value = ""
        '
        'txtDia10
        '
        Me.txtDia10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.79999828338623R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia10.Name = "txtDia10"
        Me.txtDia10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia10.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia10.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia10.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia10.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia10.Style.Color = System.Drawing.Color.Navy
        Me.txtDia10.Style.Font.Bold = False
        Me.txtDia10.Style.Font.Name = "Tahoma"
        Me.txtDia10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia10.Value = ""
        '
        'txtDia9
        '
        Me.txtDia9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia9.Name = "txtDia9"
        Me.txtDia9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997972369194031R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia9.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia9.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia9.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia9.Style.Color = System.Drawing.Color.Navy
        Me.txtDia9.Style.Font.Bold = False
        Me.txtDia9.Style.Font.Name = "Tahoma"
        Me.txtDia9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia9.Value = ""
        '
        'txtDia17
        '
        Me.txtDia17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.399995803833008R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia17.Name = "txtDia17"
        Me.txtDia17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia17.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia17.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia17.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia17.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia17.Style.Color = System.Drawing.Color.Navy
        Me.txtDia17.Style.Font.Bold = False
        Me.txtDia17.Style.Font.Name = "Tahoma"
        Me.txtDia17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia17.Value = ""
        '
        'txtDia19
        '
        Me.txtDia19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.0R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia19.Name = "txtDia19"
        Me.txtDia19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia19.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia19.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia19.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia19.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia19.Style.Color = System.Drawing.Color.Navy
        Me.txtDia19.Style.Font.Bold = False
        Me.txtDia19.Style.Font.Name = "Tahoma"
        Me.txtDia19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia19.Value = ""
        '
        'txtDia18
        '
        Me.txtDia18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia18.Name = "txtDia18"
        Me.txtDia18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia18.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia18.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia18.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia18.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia18.Style.Color = System.Drawing.Color.Navy
        Me.txtDia18.Style.Font.Bold = False
        Me.txtDia18.Style.Font.Name = "Tahoma"
        Me.txtDia18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia18.Value = ""
        '
        'txtDia22
        '
        Me.txtDia22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.39999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia22.Name = "txtDia22"
        Me.txtDia22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia22.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia22.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia22.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia22.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia22.Style.Color = System.Drawing.Color.Navy
        Me.txtDia22.Style.Font.Bold = False
        Me.txtDia22.Style.Font.Name = "Tahoma"
        Me.txtDia22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia22.Value = ""
        '
        'txtDia23
        '
        Me.txtDia23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia23.Name = "txtDia23"
        Me.txtDia23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000015377998352R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia23.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia23.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia23.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia23.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia23.Style.Color = System.Drawing.Color.Navy
        Me.txtDia23.Style.Font.Bold = False
        Me.txtDia23.Style.Font.Name = "Tahoma"
        Me.txtDia23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia23.Value = ""
        '
        'txtDia21
        '
        Me.txtDia21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia21.Name = "txtDia21"
        Me.txtDia21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia21.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia21.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia21.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia21.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia21.Style.Color = System.Drawing.Color.Navy
        Me.txtDia21.Style.Font.Bold = False
        Me.txtDia21.Style.Font.Name = "Tahoma"
        Me.txtDia21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia21.Value = ""
        '
        'txtDia20
        '
        Me.txtDia20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtDia20.Name = "txtDia20"
        Me.txtDia20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDia20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDia20.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDia20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia20.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDia20.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDia20.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDia20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDia20.Style.Color = System.Drawing.Color.Navy
        Me.txtDia20.Style.Font.Bold = False
        Me.txtDia20.Style.Font.Name = "Tahoma"
        Me.txtDia20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDia20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia20.Value = ""
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5001016855239868R), Telerik.Reporting.Drawing.Unit.Cm(0.9998999834060669R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Nº Dias a Receber"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.90020179748535R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2995944023132324R), Telerik.Reporting.Drawing.Unit.Cm(0.9998999834060669R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox33.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "TOTAL"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.TextBox1, Me.TextBox7, Me.txtDataDeXaY, Me.txtAnoLetivoTurma, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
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
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "RELAÇÃO DE HORAS FREQUENTADAS PELOS ALUNOS - DIÁRIO"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0677082538604736R), Telerik.Reporting.Drawing.Unit.Cm(4.499999523162842R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.98604154586792R), Telerik.Reporting.Drawing.Unit.Cm(0.5036406517028809R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Período"
        '
        'txtDataDeXaY
        '
        Me.txtDataDeXaY.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0785393714904785R), Telerik.Reporting.Drawing.Unit.Cm(4.499999523162842R))
        Me.txtDataDeXaY.Name = "txtDataDeXaY"
        Me.txtDataDeXaY.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5035420060157776R))
        Me.txtDataDeXaY.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtDataDeXaY.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDataDeXaY.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDataDeXaY.Style.Color = System.Drawing.Color.Black
        Me.txtDataDeXaY.Style.Font.Bold = False
        Me.txtDataDeXaY.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataDeXaY.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtDataDeXaY.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataDeXaY.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDeXaY.Value = ""
        '
        'txtAnoLetivoTurma
        '
        Me.txtAnoLetivoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.891458034515381R))
        Me.txtAnoLetivoTurma.Name = "txtAnoLetivoTurma"
        Me.txtAnoLetivoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0998995304107666R))
        Me.txtAnoLetivoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoTurma.Style.Font.Bold = False
        Me.txtAnoLetivoTurma.Style.Font.Name = "Tahoma"
        Me.txtAnoLetivoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoTurma.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.938124656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox34})
        Me.detail.Name = "detail"
        '
        'TextBox35
        '
        Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule1, formattingrule2})
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000019192695618R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Name = "Tahoma"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.VigesimoDia, 20)"
        '
        'formattingrule1
        '
        formattingrule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.VigesimoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule1.Style.Color = System.Drawing.Color.Red
        formattingrule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingrule2
        '
        formattingrule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingrule2.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingrule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'formattingrule7
        '
        formattingrule7.Filters.Add(New Telerik.Reporting.Filter("=Fields.VigesimoPrimeiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule7.Style.Color = System.Drawing.Color.Red
        formattingrule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox36
        '
        Me.TextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule7, formattingrule2})
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.620208740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7797931432723999R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.VigesimoPrimeiroDia, 21)"
        '
        'formattingrule8
        '
        formattingrule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.VigesimoTerceiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule8.Style.Color = System.Drawing.Color.Red
        formattingrule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox37
        '
        Me.TextBox37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule8, formattingrule2})
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.20770835876465R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6922904253005981R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.VigesimoTerceiroDia, 23)"
        '
        'formattingrule14
        '
        formattingrule14.Filters.Add(New Telerik.Reporting.Filter("=Fields.VigesimoSegundoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule14.Style.Color = System.Drawing.Color.Red
        formattingrule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox38
        '
        Me.TextBox38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule14, formattingrule2})
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.413957595825195R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7860395908355713R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.VigesimoSegundoDia, 22)"
        '
        'formattingrule17
        '
        formattingrule17.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoOitavoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule17.Style.Color = System.Drawing.Color.Red
        formattingrule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox39
        '
        Me.TextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule17, formattingrule2})
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.212499618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7873008251190186R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoOitavoDia, 18)"
        '
        'formattingrule18
        '
        formattingrule18.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoNonoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule18.Style.Color = System.Drawing.Color.Red
        formattingrule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox40
        '
        Me.TextBox40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule18, formattingrule2})
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997999787330627R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoNonoDia, 19)"
        '
        'formattingrule3
        '
        formattingrule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoSetimoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule3.Style.Color = System.Drawing.Color.Red
        formattingrule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox41
        '
        Me.TextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule3, formattingrule2})
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.41874885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.781246542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Bold = False
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoSetimoDia, 17)"
        '
        'formattingrule4
        '
        formattingrule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.NonoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule4.Style.Color = System.Drawing.Color.Red
        formattingrule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox42
        '
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule4, formattingrule2})
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.015832901000977R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7839648723602295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Name = "Tahoma"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.NonoDia, 9)"
        '
        'formattingrule9
        '
        formattingrule9.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule9.Style.Color = System.Drawing.Color.Red
        formattingrule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingrule30
        '
        formattingrule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingrule30.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingrule30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox43
        '
        Me.TextBox43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule9, formattingrule30})
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.809582710266113R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7904159426689148R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Bold = False
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoDia, 10)"
        '
        'formattingrule11
        '
        formattingrule11.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoSegundoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule11.Style.Color = System.Drawing.Color.Red
        formattingrule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox44
        '
        Me.TextBox44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule11, formattingrule2})
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.423541069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7764600515365601R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Bold = False
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoSegundoDia, 12)"
        '
        'formattingrule5
        '
        formattingrule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoPrimeiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule5.Style.Color = System.Drawing.Color.Red
        formattingrule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox45
        '
        Me.TextBox45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule5, formattingrule2})
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.603333473205566R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7966671586036682R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Bold = False
        Me.TextBox45.Style.Font.Name = "Tahoma"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoPrimeiroDia, 11)"
        '
        'formattingrule13
        '
        formattingrule13.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoQuintoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule13.Style.Color = System.Drawing.Color.Red
        formattingrule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox46
        '
        Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule13, formattingrule2})
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.804790496826172R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7952104806900024R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Bold = False
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoQuintoDia, 15)"
        '
        'formattingrule6
        '
        formattingrule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoSextoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule6.Style.Color = System.Drawing.Color.Red
        formattingrule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox47
        '
        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule6, formattingrule2})
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.600200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000383377075R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.Color = System.Drawing.Color.Black
        Me.TextBox47.Style.Font.Bold = False
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoSextoDia, 16)"
        '
        'formattingrule12
        '
        formattingrule12.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoQuartoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule12.Style.Color = System.Drawing.Color.Red
        formattingrule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox48
        '
        Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule12, formattingrule2})
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01104164123535R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7889609932899475R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = False
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoQuartoDia, 14)"
        '
        'formattingrule10
        '
        formattingrule10.Filters.Add(New Telerik.Reporting.Filter("=Fields.DecimoTerceiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule10.Style.Color = System.Drawing.Color.Red
        formattingrule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingrule15
        '
        formattingrule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingrule15.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingrule15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox49
        '
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule10, formattingrule15})
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.2172908782959R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7827096581459045R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.DecimoTerceiroDia, 13)"
        '
        'formattingrule16
        '
        formattingrule16.Filters.Add(New Telerik.Reporting.Filter("=Fields.QuintoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule16.Style.Color = System.Drawing.Color.Red
        formattingrule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox50
        '
        Me.TextBox50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule16, formattingrule2})
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.814374923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7854235172271729R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Bold = False
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.QuintoDia, 5)"
        '
        'formattingrule19
        '
        formattingrule19.Filters.Add(New Telerik.Reporting.Filter("=Fields.SextoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule19.Style.Color = System.Drawing.Color.Red
        formattingrule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox51
        '
        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule19, formattingrule2})
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.608124732971191R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7916755676269531R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Name = "Tahoma"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.SextoDia, 6)"
        '
        'formattingrule20
        '
        formattingrule20.Filters.Add(New Telerik.Reporting.Filter("=Fields.OitavoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule20.Style.Color = System.Drawing.Color.Red
        formattingrule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox52
        '
        Me.TextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule20, formattingrule2})
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.22208309173584R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7777180671691895R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.OitavoDia, 8)"
        '
        'formattingrule21
        '
        formattingrule21.Filters.Add(New Telerik.Reporting.Filter("=Fields.SetimoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule21.Style.Color = System.Drawing.Color.Red
        formattingrule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox53
        '
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule21, formattingrule2})
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.401874542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7979267835617065R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Name = "Tahoma"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.SetimoDia, 7)"
        '
        'formattingrule22
        '
        formattingrule22.Filters.Add(New Telerik.Reporting.Filter("=Fields.TerceiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule22.Style.Color = System.Drawing.Color.Red
        formattingrule22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingrule23
        '
        formattingrule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingrule23.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingrule23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox54
        '
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule22, formattingrule23})
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200416564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993834018707275R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.TerceiroDia, 3)"
        '
        'formattingrule24
        '
        formattingrule24.Filters.Add(New Telerik.Reporting.Filter("=Fields.QuartoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule24.Style.Color = System.Drawing.Color.Red
        formattingrule24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox55
        '
        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule24, formattingrule2})
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.020625114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7791746854782104R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.QuartoDia, 4)"
        '
        'formattingrule25
        '
        formattingrule25.Filters.Add(New Telerik.Reporting.Filter("=Fields.SegundoDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule25.Style.Color = System.Drawing.Color.Red
        formattingrule25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox56
        '
        Me.TextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule25, formattingrule2})
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4066667556762695R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7931337952613831R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.SegundoDia, 2)"
        '
        'formattingrule26
        '
        formattingrule26.Filters.Add(New Telerik.Reporting.Filter("=Fields.PrimeiroDia", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule26.Style.Color = System.Drawing.Color.Red
        formattingrule26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox57
        '
        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule26, formattingrule2})
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.612916469573975R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7868825197219849R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Tahoma"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= GetValue(ReportItem.ItemDefinition.Report, Fields.PrimeiroDia, 1)"
        '
        'formattingrule27
        '
        formattingrule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule27.Style.Color = System.Drawing.Color.Navy
        formattingrule27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox58
        '
        Me.TextBox58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule27, formattingrule2})
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.90020179748535R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2995928525924683R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.Total"
        '
        'formattingrule28
        '
        formattingrule28.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule28.Style.Color = System.Drawing.Color.Navy
        formattingrule28.Style.Font.Bold = True
        formattingrule28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingrule28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox59
        '
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule28, formattingrule2})
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.DisAReceber"
        '
        'formattingrule29
        '
        formattingrule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingrule29.Style.Color = System.Drawing.Color.Navy
        formattingrule29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingrule29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox34
        '
        Me.TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule29, formattingrule2})
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.NomeAluno"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.pbLogoRodape, Me.TextBox60})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.025000087916851044R), Telerik.Reporting.Drawing.Unit.Cm(0.6001999378204346R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.875R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMoradaEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594791412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.06625747680664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594791412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.22645823657512665R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.105009078979492R), Telerik.Reporting.Drawing.Unit.Cm(0.3820834159851074R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.594791412353516R), Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.06625747680664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.22645823657512665R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.9599999785423279R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoRodape.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.520625114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Gray
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "_____/_____/_____"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB085.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'RelatorioEB085
        '
        Me.DataSource = Me.ObjectDataSource1
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group2.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioEB085"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        stylerule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        stylerule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        stylerule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {stylerule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
