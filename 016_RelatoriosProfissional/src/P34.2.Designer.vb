Partial Class P34
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim conditionalFormatting1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.txtTurma1 = New Telerik.Reporting.TextBox()
        Me.txtTurma2 = New Telerik.Reporting.TextBox()
        Me.txtTurma3 = New Telerik.Reporting.TextBox()
        Me.txtTurma4 = New Telerik.Reporting.TextBox()
        Me.txtTurma5 = New Telerik.Reporting.TextBox()
        Me.txtTurma6 = New Telerik.Reporting.TextBox()
        Me.txtTurma7 = New Telerik.Reporting.TextBox()
        Me.txtTurma8 = New Telerik.Reporting.TextBox()
        Me.txtTurma9 = New Telerik.Reporting.TextBox()
        Me.txtTurma10 = New Telerik.Reporting.TextBox()
        Me.txtTurma11 = New Telerik.Reporting.TextBox()
        Me.txtTurma12 = New Telerik.Reporting.TextBox()
        Me.txtTurma13 = New Telerik.Reporting.TextBox()
        Me.txtTurma14 = New Telerik.Reporting.TextBox()
        Me.txtTurma15 = New Telerik.Reporting.TextBox()
        Me.txtTurma16 = New Telerik.Reporting.TextBox()
        Me.txtTurma17 = New Telerik.Reporting.TextBox()
        Me.txtTurma18 = New Telerik.Reporting.TextBox()
        Me.txtTurma19 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtTurma1_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma2_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma3_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma4_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma5_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma6_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma7_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma8_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma9_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma10_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma11_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma12_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma13_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma14_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma15_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma16_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma17_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma18_1 = New Telerik.Reporting.TextBox()
        Me.txtTurma19_1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtDataDeXaY = New Telerik.Reporting.TextBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5399923324584961R), Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "DOCENTE"
        '
        'txtTurma1
        '
        Me.txtTurma1.Name = "txtTurma1"
        Me.txtTurma1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1024308204650879R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma1.Value = ""
        '
        'txtTurma2
        '
        Me.txtTurma2.Name = "txtTurma2"
        Me.txtTurma2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1024295091629028R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma2.Style.Color = System.Drawing.Color.Green
        Me.txtTurma2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma2.Value = ""
        '
        'txtTurma3
        '
        Me.txtTurma3.Name = "txtTurma3"
        Me.txtTurma3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma3.Style.Color = System.Drawing.Color.Green
        Me.txtTurma3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma3.Value = ""
        '
        'txtTurma4
        '
        Me.txtTurma4.Name = "txtTurma4"
        Me.txtTurma4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma4.Style.Color = System.Drawing.Color.Green
        Me.txtTurma4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma4.Value = ""
        '
        'txtTurma5
        '
        Me.txtTurma5.Name = "txtTurma5"
        Me.txtTurma5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma5.Style.Color = System.Drawing.Color.Green
        Me.txtTurma5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma5.Value = ""
        '
        'txtTurma6
        '
        Me.txtTurma6.Name = "txtTurma6"
        Me.txtTurma6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma6.Style.Color = System.Drawing.Color.Green
        Me.txtTurma6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma6.Value = ""
        '
        'txtTurma7
        '
        Me.txtTurma7.Name = "txtTurma7"
        Me.txtTurma7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma7.Style.Color = System.Drawing.Color.Green
        Me.txtTurma7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma7.Value = ""
        '
        'txtTurma8
        '
        Me.txtTurma8.Name = "txtTurma8"
        Me.txtTurma8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739570856094361R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma8.Style.Color = System.Drawing.Color.Green
        Me.txtTurma8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma8.Value = ""
        '
        'txtTurma9
        '
        Me.txtTurma9.Name = "txtTurma9"
        Me.txtTurma9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma9.Style.Color = System.Drawing.Color.Green
        Me.txtTurma9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma9.Value = ""
        '
        'txtTurma10
        '
        Me.txtTurma10.Name = "txtTurma10"
        Me.txtTurma10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268737316131592R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma10.Style.Color = System.Drawing.Color.Green
        Me.txtTurma10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma10.Value = ""
        '
        'txtTurma11
        '
        Me.txtTurma11.Name = "txtTurma11"
        Me.txtTurma11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004155874252319R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma11.Style.Color = System.Drawing.Color.Green
        Me.txtTurma11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma11.Value = ""
        '
        'txtTurma12
        '
        Me.txtTurma12.Name = "txtTurma12"
        Me.txtTurma12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268742084503174R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma12.Style.Color = System.Drawing.Color.Green
        Me.txtTurma12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma12.Value = ""
        '
        'txtTurma13
        '
        Me.txtTurma13.Name = "txtTurma13"
        Me.txtTurma13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739574432373047R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma13.Style.Color = System.Drawing.Color.Green
        Me.txtTurma13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma13.Value = ""
        '
        'txtTurma14
        '
        Me.txtTurma14.Name = "txtTurma14"
        Me.txtTurma14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739574432373047R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma14.Style.Color = System.Drawing.Color.Green
        Me.txtTurma14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma14.Value = ""
        '
        'txtTurma15
        '
        Me.txtTurma15.Name = "txtTurma15"
        Me.txtTurma15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004166603088379R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma15.Style.Color = System.Drawing.Color.Green
        Me.txtTurma15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma15.Value = ""
        '
        'txtTurma16
        '
        Me.txtTurma16.Name = "txtTurma16"
        Me.txtTurma16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268742084503174R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma16.Style.Color = System.Drawing.Color.Green
        Me.txtTurma16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma16.Value = ""
        '
        'txtTurma17
        '
        Me.txtTurma17.Name = "txtTurma17"
        Me.txtTurma17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739573240280151R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma17.Style.Color = System.Drawing.Color.Green
        Me.txtTurma17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma17.Value = ""
        '
        'txtTurma18
        '
        Me.txtTurma18.Name = "txtTurma18"
        Me.txtTurma18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.153331995010376R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma18.Style.Color = System.Drawing.Color.Green
        Me.txtTurma18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma18.Value = ""
        '
        'txtTurma19
        '
        Me.txtTurma19.Name = "txtTurma19"
        Me.txtTurma19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0474998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.txtTurma19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma19.Style.Color = System.Drawing.Color.Green
        Me.txtTurma19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma19.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.885475158691406R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "TURMAS"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "TOTAL"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.5399980545043945R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.102430820465088R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1024304628372192R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.073958158493042R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268746852874756R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268746852874756R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.073958158493042R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.073958158493042R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1004163026809692R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1268746852874756R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.073958158493042R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1533327102661133R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0474990606307983R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2599997520446777R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox72)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox69)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox92
        tableGroup3.Name = "group20"
        tableGroup3.ReportItem = Me.txtTurma1
        tableGroup4.Name = "group21"
        tableGroup4.ReportItem = Me.txtTurma2
        tableGroup5.Name = "group22"
        tableGroup5.ReportItem = Me.txtTurma3
        tableGroup6.Name = "group23"
        tableGroup6.ReportItem = Me.txtTurma4
        tableGroup7.Name = "group24"
        tableGroup7.ReportItem = Me.txtTurma5
        tableGroup8.Name = "group25"
        tableGroup8.ReportItem = Me.txtTurma6
        tableGroup9.Name = "group26"
        tableGroup9.ReportItem = Me.txtTurma7
        tableGroup10.Name = "group27"
        tableGroup10.ReportItem = Me.txtTurma8
        tableGroup11.Name = "group28"
        tableGroup11.ReportItem = Me.txtTurma9
        tableGroup12.Name = "group29"
        tableGroup12.ReportItem = Me.txtTurma10
        tableGroup13.Name = "group30"
        tableGroup13.ReportItem = Me.txtTurma11
        tableGroup14.Name = "group31"
        tableGroup14.ReportItem = Me.txtTurma12
        tableGroup15.Name = "group32"
        tableGroup15.ReportItem = Me.txtTurma13
        tableGroup16.Name = "group33"
        tableGroup16.ReportItem = Me.txtTurma14
        tableGroup17.Name = "group34"
        tableGroup17.ReportItem = Me.txtTurma15
        tableGroup18.Name = "group35"
        tableGroup18.ReportItem = Me.txtTurma16
        tableGroup19.Name = "group36"
        tableGroup19.ReportItem = Me.txtTurma17
        tableGroup20.Name = "group37"
        tableGroup20.ReportItem = Me.txtTurma18
        tableGroup21.Name = "group38"
        tableGroup21.ReportItem = Me.txtTurma19
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.ChildGroups.Add(tableGroup4)
        tableGroup2.ChildGroups.Add(tableGroup5)
        tableGroup2.ChildGroups.Add(tableGroup6)
        tableGroup2.ChildGroups.Add(tableGroup7)
        tableGroup2.ChildGroups.Add(tableGroup8)
        tableGroup2.ChildGroups.Add(tableGroup9)
        tableGroup2.ChildGroups.Add(tableGroup10)
        tableGroup2.ChildGroups.Add(tableGroup11)
        tableGroup2.ChildGroups.Add(tableGroup12)
        tableGroup2.ChildGroups.Add(tableGroup13)
        tableGroup2.ChildGroups.Add(tableGroup14)
        tableGroup2.ChildGroups.Add(tableGroup15)
        tableGroup2.ChildGroups.Add(tableGroup16)
        tableGroup2.ChildGroups.Add(tableGroup17)
        tableGroup2.ChildGroups.Add(tableGroup18)
        tableGroup2.ChildGroups.Add(tableGroup19)
        tableGroup2.ChildGroups.Add(tableGroup20)
        tableGroup2.ChildGroups.Add(tableGroup21)
        tableGroup2.Name = "tableGroup1"
        tableGroup2.ReportItem = Me.TextBox5
        tableGroup22.Name = "group18"
        tableGroup22.ReportItem = Me.TextBox7
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup22)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox6, Me.TextBox8, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox71, Me.TextBox70, Me.TextBox72, Me.TextBox69, Me.TextBox92, Me.TextBox5, Me.txtTurma1, Me.txtTurma2, Me.txtTurma3, Me.txtTurma4, Me.txtTurma5, Me.txtTurma6, Me.txtTurma7, Me.txtTurma8, Me.txtTurma9, Me.txtTurma10, Me.txtTurma11, Me.txtTurma12, Me.txtTurma13, Me.txtTurma14, Me.txtTurma15, Me.txtTurma16, Me.txtTurma17, Me.txtTurma18, Me.txtTurma19, Me.TextBox7})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68548011779785R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'TextBox9
        '
        conditionalFormatting1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        conditionalFormatting1.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.539992809295654R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "=Fields.NomeDocente"
        '
        'TextBox6
        '
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1024307012557983R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= VerificaDados(Fields.HorasTurma1)"
        '
        'TextBox8
        '
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1024295091629028R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= VerificaDados(Fields.HorasTurma2)"
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= VerificaDados(Fields.HorasTurma3)"
        '
        'TextBox11
        '
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= VerificaDados(Fields.HorasTurma4)"
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= VerificaDados(Fields.HorasTurma5)"
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= VerificaDados(Fields.HorasTurma6)"
        '
        'TextBox14
        '
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= VerificaDados(Fields.HorasTurma7)"
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739573240280151R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= VerificaDados(Fields.HorasTurma8)"
        '
        'TextBox16
        '
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= VerificaDados(Fields.HorasTurma9)"
        '
        'TextBox17
        '
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268742084503174R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= VerificaDados(Fields.HorasTurma10)"
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004160642623901R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= VerificaDados(Fields.HorasTurma11)"
        '
        'TextBox19
        '
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.126874566078186R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= VerificaDados(Fields.HorasTurma12)"
        '
        'TextBox20
        '
        Me.TextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739580392837524R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= VerificaDados(Fields.HorasTurma13)"
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739580392837524R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= VerificaDados(Fields.HorasTurma14)"
        '
        'TextBox22
        '
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100416898727417R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= VerificaDados(Fields.HorasTurma15)"
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.126874566078186R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= VerificaDados(Fields.HorasTurma16)"
        '
        'TextBox71
        '
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.047499179840088R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "= VerificaDados(Fields.HorasTurma19)"
        '
        'TextBox70
        '
        Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "= Fields.HorasTotal"
        '
        'TextBox72
        '
        Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1533318758010864R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox72.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "= VerificaDados(Fields.HorasTurma18)"
        '
        'TextBox69
        '
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {conditionalFormatting1})
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739578008651733R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "= VerificaDados(Fields.HorasTurma17)"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.txtTurma1_1, Me.txtTurma2_1, Me.txtTurma3_1, Me.txtTurma4_1, Me.txtTurma5_1, Me.txtTurma6_1, Me.txtTurma7_1, Me.txtTurma8_1, Me.txtTurma9_1, Me.txtTurma10_1, Me.txtTurma11_1, Me.txtTurma12_1, Me.txtTurma13_1, Me.txtTurma14_1, Me.txtTurma15_1, Me.txtTurma16_1, Me.txtTurma17_1, Me.txtTurma18_1, Me.txtTurma19_1})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.6997013092041R), Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox65
        '
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.539996147155762R), Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R))
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.Color = System.Drawing.Color.Navy
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "DOCENTE"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.545175075531006R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.880290985107422R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "TURMAS"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.42566680908203R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2598124742507935R), Telerik.Reporting.Drawing.Unit.Cm(0.9997996091842651R))
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "TOTAL"
        '
        'txtTurma1_1
        '
        Me.txtTurma1_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.545175075531006R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma1_1.Name = "txtTurma1_1"
        Me.txtTurma1_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.097251534461975R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma1_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma1_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma1_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma1_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma1_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma1_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma1_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma1_1.Value = ""
        '
        'txtTurma2_1
        '
        Me.txtTurma2_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.642430305480957R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma2_1.Name = "txtTurma2_1"
        Me.txtTurma2_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1024304628372192R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma2_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma2_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma2_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma2_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma2_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma2_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma2_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma2_1.Value = ""
        '
        'txtTurma3_1
        '
        Me.txtTurma3_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.745574951171875R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma3_1.Name = "txtTurma3_1"
        Me.txtTurma3_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0996980667114258R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma3_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma3_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma3_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma3_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma3_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma3_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma3_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma3_1.Value = ""
        '
        'txtTurma4_1
        '
        Me.txtTurma4_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.84577465057373R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma4_1.Name = "txtTurma4_1"
        Me.txtTurma4_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099919319152832R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma4_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma4_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma4_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma4_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma4_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma4_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma4_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma4_1.Value = ""
        '
        'txtTurma5_1
        '
        Me.txtTurma5_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.945975303649902R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma5_1.Name = "txtTurma5_1"
        Me.txtTurma5_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1001348495483398R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma5_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma5_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma5_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma5_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma5_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma5_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma5_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma5_1.Value = ""
        '
        'txtTurma6_1
        '
        Me.txtTurma6_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.046175003051758R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma6_1.Name = "txtTurma6_1"
        Me.txtTurma6_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1003512144088745R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma6_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma6_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma6_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma6_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma6_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma6_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma6_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma6_1.Value = ""
        '
        'txtTurma7_1
        '
        Me.txtTurma7_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.146942138671875R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma7_1.Name = "txtTurma7_1"
        Me.txtTurma7_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0994316339492798R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma7_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma7_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma7_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma7_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma7_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma7_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma7_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma7_1.Value = ""
        '
        'txtTurma8_1
        '
        Me.txtTurma8_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.246942520141602R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma8_1.Name = "txtTurma8_1"
        Me.txtTurma8_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0739518404006958R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma8_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma8_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma8_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma8_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma8_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma8_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma8_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma8_1.Value = ""
        '
        'txtTurma9_1
        '
        Me.txtTurma9_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.320901870727539R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma9_1.Name = "txtTurma9_1"
        Me.txtTurma9_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1004102230072021R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma9_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma9_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma9_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma9_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma9_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma9_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma9_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma9_1.Value = ""
        '
        'txtTurma10_1
        '
        Me.txtTurma10_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.421318054199219R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma10_1.Name = "txtTurma10_1"
        Me.txtTurma10_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268733739852905R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma10_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma10_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma10_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma10_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma10_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma10_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma10_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma10_1.Value = ""
        '
        'txtTurma11_1
        '
        Me.txtTurma11_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.548606872558594R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma11_1.Name = "txtTurma11_1"
        Me.txtTurma11_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0985708236694336R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma11_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma11_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma11_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma11_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma11_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma11_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma11_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma11_1.Value = ""
        '
        'txtTurma12_1
        '
        Me.txtTurma12_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.64737892150879R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma12_1.Name = "txtTurma12_1"
        Me.txtTurma12_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.128097414970398R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma12_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma12_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma12_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma12_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma12_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma12_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma12_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma12_1.Value = ""
        '
        'txtTurma13_1
        '
        Me.txtTurma13_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.775676727294922R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma13_1.Name = "txtTurma13_1"
        Me.txtTurma13_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0737581253051758R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma13_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma13_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma13_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma13_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma13_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma13_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma13_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma13_1.Value = ""
        '
        'txtTurma14_1
        '
        Me.txtTurma14_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.84963607788086R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma14_1.Name = "txtTurma14_1"
        Me.txtTurma14_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0982478857040405R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma14_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma14_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma14_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma14_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma14_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma14_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma14_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma14_1.Value = ""
        '
        'txtTurma15_1
        '
        Me.txtTurma15_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.947980880737305R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma15_1.Name = "txtTurma15_1"
        Me.txtTurma15_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0758250951766968R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma15_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma15_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma15_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma15_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma15_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma15_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma15_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma15_1.Value = ""
        '
        'txtTurma16_1
        '
        Me.txtTurma16_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.023815155029297R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma16_1.Name = "txtTurma16_1"
        Me.txtTurma16_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268733739852905R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma16_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma16_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma16_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma16_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma16_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma16_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma16_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma16_1.Value = ""
        '
        'txtTurma17_1
        '
        Me.txtTurma17_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.150888442993164R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma17_1.Name = "txtTurma17_1"
        Me.txtTurma17_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0737483501434326R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma17_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma17_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma17_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma17_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma17_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma17_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma17_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma17_1.Value = ""
        '
        'txtTurma18_1
        '
        Me.txtTurma18_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.224647521972656R), Telerik.Reporting.Drawing.Unit.Cm(0.5001996159553528R))
        Me.txtTurma18_1.Name = "txtTurma18_1"
        Me.txtTurma18_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1533219814300537R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma18_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma18_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma18_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma18_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma18_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma18_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma18_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma18_1.Value = ""
        '
        'txtTurma19_1
        '
        Me.txtTurma19_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.378170013427734R), Telerik.Reporting.Drawing.Unit.Cm(0.50009948015213013R))
        Me.txtTurma19_1.Name = "txtTurma19_1"
        Me.txtTurma19_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0472965240478516R), Telerik.Reporting.Drawing.Unit.Cm(0.49980026483535767R))
        Me.txtTurma19_1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma19_1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTurma19_1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTurma19_1.Style.Color = System.Drawing.Color.Green
        Me.txtTurma19_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtTurma19_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTurma19_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma19_1.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000200033187866R), Telerik.Reporting.Drawing.Unit.Cm(3.5000002384185791R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(23.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "Mapa de Horas Lecionadas  - Todas as Turmas"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.9516665935516357R))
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
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7874999046325684R))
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
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.55875015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.263749837875366R))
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
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.083958625793457R))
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
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5000002384185791R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtDataDeXaY
        '
        Me.txtDataDeXaY.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R))
        Me.txtDataDeXaY.Name = "txtDataDeXaY"
        Me.txtDataDeXaY.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.6997013092041R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtDataDeXaY.Style.Font.Italic = True
        Me.txtDataDeXaY.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDataDeXaY.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataDeXaY.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDeXaY.Value = ""
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.864166259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.14437484741211R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.186457633972168R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083317190408707R)
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox179, Me.TextBox178, Me.TextBox177, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox179
        '
        Me.TextBox179.Format = "{0:t}"
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558752059936523R), Telerik.Reporting.Drawing.Unit.Cm(0.655624508857727R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1409506797790527R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox179.Style.Font.Name = "Tahoma"
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Now()"
        '
        'TextBox178
        '
        Me.TextBox178.Format = "{0:d}"
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.558752059936523R), Telerik.Reporting.Drawing.Unit.Cm(0.099999547004699707R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1409506797790527R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox178.Style.Font.Name = "Tahoma"
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Now()"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.1015682220459R), Telerik.Reporting.Drawing.Unit.Cm(0.099999547004699707R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox177.Style.Font.Name = "Tahoma"
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.099999547004699707R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.94999998807907104R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(1.052499532699585R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = "= Fields.EscolaLicenciada"
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(0.54979121685028076R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6147880554199219R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(0.099999547004699707R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Profissional.P34.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.000000476837158R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDataDeXaY, Me.Shape1, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.txtNomeCursoAnoInicioFim, Me.Shape2, Me.txtAnoLetivo, Me.TextBox3, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoMinTrabalho})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.89970046281814575R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox87})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.3781681060791R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0472997426986694R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= VerificaDados(Sum(Fields.HorasTurma19))"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.224836349487305R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1531342267990112R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= VerificaDados(Sum(Fields.HorasTurma18))"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.15087890625R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0737581253051758R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= VerificaDados(Sum(Fields.HorasTurma17))"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.024005889892578R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1266752481460571R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= VerificaDados(Sum(Fields.HorasTurma16))"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.948081970214844R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0757250785827637R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= VerificaDados(Sum(Fields.HorasTurma15))"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.849632263183594R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0982515811920166R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= VerificaDados(Sum(Fields.HorasTurma14))"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.77567481994629R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0737613439559937R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= VerificaDados(Sum(Fields.HorasTurma13))"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.648601531982422R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268739700317383R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= VerificaDados(Sum(Fields.HorasTurma12))"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.548185348510742R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0989923477172852R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= VerificaDados(Sum(Fields.HorasTurma11))"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.42151165008545R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.125465750694275R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= VerificaDados(Sum(Fields.HorasTurma10))"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.32109546661377R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1002163887023926R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= VerificaDados(Sum(Fields.HorasTurma9))"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.246674537658691R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0742210149765015R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= VerificaDados(Sum(Fields.HorasTurma8))"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.146720886230469R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.099652886390686R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= VerificaDados(Sum(Fields.HorasTurma7))"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.046175003051758R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1003464460372925R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= VerificaDados(Sum(Fields.HorasTurma6))"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.945974349975586R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= VerificaDados(Sum(Fields.HorasTurma5))"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.84577465057373R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= VerificaDados(Sum(Fields.HorasTurma4))"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.745574474334717R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0996983051300049R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= VerificaDados(Sum(Fields.HorasTurma3))"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.645374298095703R), Telerik.Reporting.Drawing.Unit.Cm(0.2356162667274475R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= VerificaDados(Sum(Fields.HorasTurma2))"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.545175075531006R), Telerik.Reporting.Drawing.Unit.Cm(0.23581650853157043R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.097251534461975R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= VerificaDados(Sum(Fields.HorasTurma1))"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.194921970367432R), Telerik.Reporting.Drawing.Unit.Cm(0.23541602492332458R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3450742959976196R), Telerik.Reporting.Drawing.Unit.Cm(0.50040024518966675R))
        Me.TextBox64.Style.Color = System.Drawing.Color.Gray
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "Totais"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.42566680908203R), Telerik.Reporting.Drawing.Unit.Cm(0.2356162667274475R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2739343643188477R), Telerik.Reporting.Drawing.Unit.Cm(0.50019997358322144R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= Sum(Fields.HorasTotal)"
        '
        'P34
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "P34"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.1108703613281R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
