Imports MilaLia.Reporting
Namespace Relatorios.Alunos
Partial Class Subreport_EB047
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal PD As Relatorios.Alunos.EB047.Construtor, ByVal dados As EB205_PlanoTurma.Construtor)
		Me.InitializeComponent()
        Call Utils.SetDadosComuns(Me)
        Call Utils.setFooterPlanoTurma(Me.pageFooterSection1, dados)

    End Sub

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.txt_Nota1 = New Telerik.Reporting.TextBox()
        Me.txtNota2 = New Telerik.Reporting.TextBox()
        Me.txtNota3 = New Telerik.Reporting.TextBox()
        Me.txtNota4 = New Telerik.Reporting.TextBox()
        Me.txtNota5 = New Telerik.Reporting.TextBox()
        Me.txt_MenorNota2 = New Telerik.Reporting.TextBox()
        Me.txtMaiorIgualNota3 = New Telerik.Reporting.TextBox()
        Me.txtMaiorIgualNota4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtTextBox40 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupFooterSection2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.GroupFooterSection2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.GroupFooterSection2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.84999984502792358R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Nota1, Me.txtNota2, Me.txtNota3, Me.txtNota4, Me.txtNota5, Me.txt_MenorNota2, Me.txtMaiorIgualNota3, Me.txtMaiorIgualNota4, Me.TextBox3})
        Me.GroupHeaderSection2.KeepTogether = True
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        Me.GroupHeaderSection2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.GroupHeaderSection2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_Nota1
        '
        Me.txt_Nota1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6279144287109375R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txt_Nota1.Name = "txt_Nota1"
        Me.txt_Nota1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txt_Nota1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txt_Nota1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_Nota1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txt_Nota1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txt_Nota1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Nota1.Style.Color = System.Drawing.Color.Black
        Me.txt_Nota1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Nota1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Nota1.Value = "= Fields.Nota1"
        '
        'txtNota2
        '
        Me.txtNota2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.678115367889404R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtNota2.Name = "txtNota2"
        Me.txtNota2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtNota2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNota2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNota2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNota2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota2.Style.Color = System.Drawing.Color.Black
        Me.txtNota2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota2.Value = "= Fields.Nota2"
        '
        'txtNota3
        '
        Me.txtNota3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.728315830230713R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtNota3.Name = "txtNota3"
        Me.txtNota3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtNota3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNota3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNota3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNota3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota3.Style.Color = System.Drawing.Color.Black
        Me.txtNota3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota3.Value = "= Fields.Nota3"
        '
        'txtNota4
        '
        Me.txtNota4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.778515815734863R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtNota4.Name = "txtNota4"
        Me.txtNota4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtNota4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNota4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNota4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNota4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota4.Style.Color = System.Drawing.Color.Black
        Me.txtNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota4.Value = "= Fields.Nota4"
        '
        'txtNota5
        '
        Me.txtNota5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.828716278076172R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtNota5.Name = "txtNota5"
        Me.txtNota5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtNota5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtNota5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtNota5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtNota5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNota5.Style.Color = System.Drawing.Color.Black
        Me.txtNota5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota5.Value = "= Fields.Nota5"
        '
        'txt_MenorNota2
        '
        Me.txt_MenorNota2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.87891674041748R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txt_MenorNota2.Name = "txt_MenorNota2"
        Me.txt_MenorNota2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txt_MenorNota2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txt_MenorNota2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_MenorNota2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txt_MenorNota2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txt_MenorNota2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_MenorNota2.Style.Color = System.Drawing.Color.Black
        Me.txt_MenorNota2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_MenorNota2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_MenorNota2.Value = "= Fields.MenorOuIgual2"
        '
        'txtMaiorIgualNota3
        '
        Me.txtMaiorIgualNota3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.929117202758789R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtMaiorIgualNota3.Name = "txtMaiorIgualNota3"
        Me.txtMaiorIgualNota3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtMaiorIgualNota3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMaiorIgualNota3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMaiorIgualNota3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtMaiorIgualNota3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtMaiorIgualNota3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMaiorIgualNota3.Style.Color = System.Drawing.Color.Black
        Me.txtMaiorIgualNota3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMaiorIgualNota3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMaiorIgualNota3.Value = "= Fields.MenorOuIgual3"
        '
        'txtMaiorIgualNota4
        '
        Me.txtMaiorIgualNota4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.979318618774414R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.txtMaiorIgualNota4.Name = "txtMaiorIgualNota4"
        Me.txtMaiorIgualNota4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9927650690078735R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.txtMaiorIgualNota4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtMaiorIgualNota4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMaiorIgualNota4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtMaiorIgualNota4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMaiorIgualNota4.Style.Color = System.Drawing.Color.Black
        Me.txtMaiorIgualNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMaiorIgualNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMaiorIgualNota4.Value = "= Fields.MaiorOuIgual3"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.099999815225601196R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6277146339416504R), Telerik.Reporting.Drawing.Unit.Cm(0.75R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Periodo"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox22})
        Me.detail.Name = "detail"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.979318618774414R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.004014492034912R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "{Fields.PercentagemNota4 + Fields.PercentagemNota5}"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.929117202758789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "{Fields.PercentagemNota3 + Fields.PercentagemNota4 + Fields.PercentagemNota5}"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.87891674041748R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "{Fields.PercentagemNota1 + Fields.PercentagemNota2}"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.828716278076172R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.049999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= GetValue(Fields.PercentagemNota5)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.778515815734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= GetValue(Fields.PercentagemNota4)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.728315830230713R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= GetValue(Fields.PercentagemNota3)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.678115367889404R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= GetValue(Fields.PercentagemNota2)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6279144287109375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= GetValue(Fields.PercentagemNota1)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6277146339416504R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox22.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Periodo"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB047.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTextBox40})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtTextBox40
        '
        Me.txtTextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTextBox40.Name = "txtTextBox40"
        Me.txtTextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R))
        Me.txtTextBox40.Style.Font.Bold = True
        Me.txtTextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTextBox40.Value = "Mapa de análises de classificações - por turma"
        '
        'Subreport_EB047
        '
        Me.DataSource = Me.ObjectDataSource1
        TableGroup1.GroupFooter = Me.GroupFooterSection2
        TableGroup1.GroupHeader = Me.GroupHeaderSection2
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.AnoTurma"))
        TableGroup1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.GroupHeader
        TableGroup1.Name = "Group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {TableGroup1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB047"
        Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Nota1 As Telerik.Reporting.TextBox
    Friend WithEvents txtNota2 As Telerik.Reporting.TextBox
    Friend WithEvents txtNota3 As Telerik.Reporting.TextBox
    Friend WithEvents txtNota4 As Telerik.Reporting.TextBox
    Friend WithEvents txtNota5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_MenorNota2 As Telerik.Reporting.TextBox
    Friend WithEvents txtMaiorIgualNota3 As Telerik.Reporting.TextBox
    Friend WithEvents txtMaiorIgualNota4 As Telerik.Reporting.TextBox
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtTextBox40 As Telerik.Reporting.TextBox
End Class
End Namespace
