Partial Class P42
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtDia1 = New Telerik.Reporting.TextBox()
        Me.txtDia2 = New Telerik.Reporting.TextBox()
        Me.txtDia3 = New Telerik.Reporting.TextBox()
        Me.txtDia4 = New Telerik.Reporting.TextBox()
        Me.txtDia5 = New Telerik.Reporting.TextBox()
        Me.txtDia6 = New Telerik.Reporting.TextBox()
        Me.txtDia7 = New Telerik.Reporting.TextBox()
        Me.txtDia8 = New Telerik.Reporting.TextBox()
        Me.txtDia9 = New Telerik.Reporting.TextBox()
        Me.txtDia10 = New Telerik.Reporting.TextBox()
        Me.txtDia11 = New Telerik.Reporting.TextBox()
        Me.txtDia12 = New Telerik.Reporting.TextBox()
        Me.txtDia13 = New Telerik.Reporting.TextBox()
        Me.txtDia14 = New Telerik.Reporting.TextBox()
        Me.txtDia15 = New Telerik.Reporting.TextBox()
        Me.txtDia16 = New Telerik.Reporting.TextBox()
        Me.txtDia17 = New Telerik.Reporting.TextBox()
        Me.txtDia18 = New Telerik.Reporting.TextBox()
        Me.txtDia19 = New Telerik.Reporting.TextBox()
        Me.txtDia20 = New Telerik.Reporting.TextBox()
        Me.txtDia21 = New Telerik.Reporting.TextBox()
        Me.txtDia22 = New Telerik.Reporting.TextBox()
        Me.txtDia23 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtDataDeXaY = New Telerik.Reporting.TextBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "ALUNO"
        '
        'txtDia1
        '
        Me.txtDia1.Name = "txtDia1"
        Me.txtDia1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDia1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia1.Style.Color = System.Drawing.Color.Green
        Me.txtDia1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDia2
        '
        Me.txtDia2.Name = "txtDia2"
        Me.txtDia2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDia2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia2.Style.Color = System.Drawing.Color.Green
        Me.txtDia2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDia3
        '
        Me.txtDia3.Name = "txtDia3"
        Me.txtDia3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia3.Style.Color = System.Drawing.Color.Green
        Me.txtDia3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia3.StyleName = ""
        '
        'txtDia4
        '
        Me.txtDia4.Name = "txtDia4"
        Me.txtDia4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia4.Style.Color = System.Drawing.Color.Green
        Me.txtDia4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia4.StyleName = ""
        '
        'txtDia5
        '
        Me.txtDia5.Name = "txtDia5"
        Me.txtDia5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia5.Style.Color = System.Drawing.Color.Green
        Me.txtDia5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia5.StyleName = ""
        '
        'txtDia6
        '
        Me.txtDia6.Name = "txtDia6"
        Me.txtDia6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia6.Style.Color = System.Drawing.Color.Green
        Me.txtDia6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia6.StyleName = ""
        '
        'txtDia7
        '
        Me.txtDia7.Name = "txtDia7"
        Me.txtDia7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDia7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia7.Style.Color = System.Drawing.Color.Green
        Me.txtDia7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia7.StyleName = ""
        '
        'txtDia8
        '
        Me.txtDia8.Name = "txtDia8"
        Me.txtDia8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia8.Style.Color = System.Drawing.Color.Green
        Me.txtDia8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia8.StyleName = ""
        '
        'txtDia9
        '
        Me.txtDia9.Name = "txtDia9"
        Me.txtDia9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia9.Style.Color = System.Drawing.Color.Green
        Me.txtDia9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia9.StyleName = ""
        '
        'txtDia10
        '
        Me.txtDia10.Name = "txtDia10"
        Me.txtDia10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia10.Style.Color = System.Drawing.Color.Green
        Me.txtDia10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia10.StyleName = ""
        '
        'txtDia11
        '
        Me.txtDia11.Name = "txtDia11"
        Me.txtDia11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia11.Style.Color = System.Drawing.Color.Green
        Me.txtDia11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia11.StyleName = ""
        '
        'txtDia12
        '
        Me.txtDia12.Name = "txtDia12"
        Me.txtDia12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDia12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia12.Style.Color = System.Drawing.Color.Green
        Me.txtDia12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia12.StyleName = ""
        '
        'txtDia13
        '
        Me.txtDia13.Name = "txtDia13"
        Me.txtDia13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia13.Style.Color = System.Drawing.Color.Green
        Me.txtDia13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia13.StyleName = ""
        '
        'txtDia14
        '
        Me.txtDia14.Name = "txtDia14"
        Me.txtDia14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia14.Style.Color = System.Drawing.Color.Green
        Me.txtDia14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia14.StyleName = ""
        '
        'txtDia15
        '
        Me.txtDia15.Name = "txtDia15"
        Me.txtDia15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia15.Style.Color = System.Drawing.Color.Green
        Me.txtDia15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia15.StyleName = ""
        '
        'txtDia16
        '
        Me.txtDia16.Name = "txtDia16"
        Me.txtDia16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia16.Style.Color = System.Drawing.Color.Green
        Me.txtDia16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia16.StyleName = ""
        '
        'txtDia17
        '
        Me.txtDia17.Name = "txtDia17"
        Me.txtDia17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia17.Style.Color = System.Drawing.Color.Green
        Me.txtDia17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia17.StyleName = ""
        '
        'txtDia18
        '
        Me.txtDia18.Name = "txtDia18"
        Me.txtDia18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia18.Style.Color = System.Drawing.Color.Green
        Me.txtDia18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia18.StyleName = ""
        '
        'txtDia19
        '
        Me.txtDia19.Name = "txtDia19"
        Me.txtDia19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia19.Style.Color = System.Drawing.Color.Green
        Me.txtDia19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia19.StyleName = ""
        '
        'txtDia20
        '
        Me.txtDia20.Name = "txtDia20"
        Me.txtDia20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999332427979R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia20.Style.Color = System.Drawing.Color.Green
        Me.txtDia20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia20.StyleName = ""
        '
        'txtDia21
        '
        Me.txtDia21.Name = "txtDia21"
        Me.txtDia21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999332427979R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia21.Style.Color = System.Drawing.Color.Green
        Me.txtDia21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia21.StyleName = ""
        '
        'txtDia22
        '
        Me.txtDia22.Name = "txtDia22"
        Me.txtDia22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDia22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia22.Style.Color = System.Drawing.Color.Green
        Me.txtDia22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia22.StyleName = ""
        '
        'txtDia23
        '
        Me.txtDia23.Name = "txtDia23"
        Me.txtDia23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDia23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDia23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDia23.Style.Color = System.Drawing.Color.Green
        Me.txtDia23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDia23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDia23.StyleName = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.860000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "DIAS"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "TOTAL"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "Nº Dias a Receber"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.Shape1, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtNomeCursoAnoInicioFim, Me.Shape2, Me.txtAnoLetivo, Me.txtNomeTurma, Me.TextBox5, Me.txtDataDeXaY, Me.pbLogoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000199794769287R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.076684951782227R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtTitulo.Style.Color = System.Drawing.Color.Gray
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Name = "Tahoma"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.TextWrap = True
        Me.txtTitulo.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.987499713897705R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.55875015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.463749647140503R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.132291793823242R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.377281188964844R), Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3033437728881836R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtNomeTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.077083587646484R), Telerik.Reporting.Drawing.Unit.Cm(3.6998000144958496R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932R), Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Turma:"
        '
        'txtDataDeXaY
        '
        Me.txtDataDeXaY.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.299999713897705R))
        Me.txtDataDeXaY.Name = "txtDataDeXaY"
        Me.txtDataDeXaY.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.680524826049805R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtDataDeXaY.Style.Font.Italic = True
        Me.txtDataDeXaY.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDataDeXaY.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataDeXaY.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDeXaY.Value = ""
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.212916374206543R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.864166259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5905511975288391R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.560002326965332R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200002908706665R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200001120567322R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8200001120567322R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1000012159347534R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1800003051757812R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox1)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox29)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox15)
        tableGroup2.Name = "tableGroup"
        tableGroup2.ReportItem = Me.TextBox9
        group41.Name = "group1"
        group41.ReportItem = Me.txtDia1
        group49.Name = "group2"
        group49.ReportItem = Me.txtDia2
        group51.Name = "group4"
        group51.ReportItem = Me.txtDia3
        group53.Name = "group6"
        group53.ReportItem = Me.txtDia4
        group3.Name = "group8"
        group3.ReportItem = Me.txtDia5
        group4.Name = "group10"
        group4.ReportItem = Me.txtDia6
        group5.Name = "group12"
        group5.ReportItem = Me.txtDia7
        group7.Name = "group14"
        group7.ReportItem = Me.txtDia8
        group9.Name = "group16"
        group9.ReportItem = Me.txtDia9
        group50.Name = "group18"
        group50.ReportItem = Me.txtDia10
        group52.Name = "group20"
        group52.ReportItem = Me.txtDia11
        group54.Name = "group22"
        group54.ReportItem = Me.txtDia12
        group55.Name = "group24"
        group55.ReportItem = Me.txtDia13
        group8.Name = "group26"
        group8.ReportItem = Me.txtDia14
        group2.Name = "group28"
        group2.ReportItem = Me.txtDia15
        group1.Name = "group30"
        group1.ReportItem = Me.txtDia16
        group.Name = "group32"
        group.ReportItem = Me.txtDia17
        group10.Name = "group34"
        group10.ReportItem = Me.txtDia18
        group11.Name = "group36"
        group11.ReportItem = Me.txtDia19
        group12.Name = "group38"
        group12.ReportItem = Me.txtDia20
        group13.Name = "group40"
        group13.ReportItem = Me.txtDia21
        group14.Name = "group42"
        group14.ReportItem = Me.txtDia22
        group15.Name = "group44"
        group15.ReportItem = Me.txtDia23
        tableGroup3.ChildGroups.Add(group41)
        tableGroup3.ChildGroups.Add(group49)
        tableGroup3.ChildGroups.Add(group51)
        tableGroup3.ChildGroups.Add(group53)
        tableGroup3.ChildGroups.Add(group3)
        tableGroup3.ChildGroups.Add(group4)
        tableGroup3.ChildGroups.Add(group5)
        tableGroup3.ChildGroups.Add(group7)
        tableGroup3.ChildGroups.Add(group9)
        tableGroup3.ChildGroups.Add(group50)
        tableGroup3.ChildGroups.Add(group52)
        tableGroup3.ChildGroups.Add(group54)
        tableGroup3.ChildGroups.Add(group55)
        tableGroup3.ChildGroups.Add(group8)
        tableGroup3.ChildGroups.Add(group2)
        tableGroup3.ChildGroups.Add(group1)
        tableGroup3.ChildGroups.Add(group)
        tableGroup3.ChildGroups.Add(group10)
        tableGroup3.ChildGroups.Add(group11)
        tableGroup3.ChildGroups.Add(group12)
        tableGroup3.ChildGroups.Add(group13)
        tableGroup3.ChildGroups.Add(group14)
        tableGroup3.ChildGroups.Add(group15)
        tableGroup3.Name = "tableGroup1"
        tableGroup3.ReportItem = Me.TextBox10
        group6.Name = "group3"
        group6.ReportItem = Me.TextBox11
        group16.Name = "group7"
        group16.ReportItem = Me.TextBox18
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group16)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox1, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox16, Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox15, Me.TextBox9, Me.TextBox10, Me.txtDia1, Me.txtDia2, Me.txtDia3, Me.txtDia4, Me.txtDia5, Me.txtDia6, Me.txtDia7, Me.txtDia8, Me.txtDia9, Me.txtDia10, Me.txtDia11, Me.txtDia12, Me.txtDia13, Me.txtDia14, Me.txtDia15, Me.txtDia16, Me.txtDia17, Me.txtDia18, Me.txtDia19, Me.txtDia20, Me.txtDia21, Me.txtDia22, Me.txtDia23, Me.TextBox11, Me.TextBox18})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup4.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup4)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700010299682617R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'TextBox2
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.NomeAluno"
        '
        'TextBox1
        '
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=Fields.PrimeiroDia"
        '
        'TextBox4
        '
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.SegundoDia"
        '
        'TextBox6
        '
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=Fields.TerceiroDia"
        '
        'TextBox7
        '
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "=Fields.QuartoDia"
        '
        'TextBox8
        '
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Fields.QuintoDia"
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "=Fields.SextoDia"
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Fields.SetimoDia"
        '
        'TextBox14
        '
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "=Fields.OitavoDia"
        '
        'TextBox16
        '
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Fields.NonoDia"
        '
        'TextBox17
        '
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.DecimoDia"
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "=Fields.DecimoPrimeiroDia"
        '
        'TextBox20
        '
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "=Fields.DecimoSegundoDia"
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=Fields.DecimoTerceiroDia"
        '
        'TextBox22
        '
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "=Fields.DecimoQuartoDia"
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "=Fields.DecimoQuintoDia"
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "=Fields.DecimoSextoDia"
        '
        'TextBox26
        '
        Me.TextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "=Fields.DecimoSetimoDia"
        '
        'TextBox27
        '
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "=Fields.DecimoOitavoDia"
        '
        'TextBox28
        '
        Me.TextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "=Fields.DecimoNonoDia"
        '
        'TextBox29
        '
        Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "=Fields.VigesimoDia"
        '
        'TextBox30
        '
        Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "=Fields.VigesimoPrimeiroDia"
        '
        'TextBox31
        '
        Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "=Fields.VigesimoSegundoDia"
        '
        'TextBox32
        '
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8199999928474426R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "=Fields.VigesimoTerceiroDia"
        '
        'TextBox33
        '
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Total"
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "=Fields.DiasAReceber"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9999990463256836R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox179, Me.TextBox178, Me.TextBox177, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox179
        '
        Me.TextBox179.Format = "{0:t}"
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558752059936523R), Telerik.Reporting.Drawing.Unit.Cm(0.7999995946884155R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1412487030029297R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox179.Style.Font.Name = "Tahoma"
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Now()"
        '
        'TextBox178
        '
        Me.TextBox178.Format = "{0:d}"
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558752059936523R), Telerik.Reporting.Drawing.Unit.Cm(0.244374617934227R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1412487030029297R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox178.Style.Font.Name = "Tahoma"
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Now()"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.165634155273438R), Telerik.Reporting.Drawing.Unit.Cm(0.244374617934227R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.392916679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox177.Style.Font.Name = "Tahoma"
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.244374617934227R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1968746185302734R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6941662430763245R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.614788055419922R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.244374617934227R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P42.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'P42
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "P42"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
