Namespace Relatorios.Alunos.RelatorioSEC001_SEC001_CC
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim Group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.TextBox12 = New Telerik.Reporting.TextBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.TextBox45 = New Telerik.Reporting.TextBox
        Me.TextBox15 = New Telerik.Reporting.TextBox
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox52 = New Telerik.Reporting.TextBox
        Me.TextBox57 = New Telerik.Reporting.TextBox
        Me.TextBox58 = New Telerik.Reporting.TextBox
        Me.TextBox70 = New Telerik.Reporting.TextBox
        Me.TextBox69 = New Telerik.Reporting.TextBox
        Me.TextBox59 = New Telerik.Reporting.TextBox
        Me.TextBox60 = New Telerik.Reporting.TextBox
        Me.TextBox61 = New Telerik.Reporting.TextBox
        Me.TextBox62 = New Telerik.Reporting.TextBox
        Me.TextBox63 = New Telerik.Reporting.TextBox
        Me.TextBox64 = New Telerik.Reporting.TextBox
        Me.TextBox65 = New Telerik.Reporting.TextBox
        Me.TextBox66 = New Telerik.Reporting.TextBox
        Me.TextBox67 = New Telerik.Reporting.TextBox
        Me.TextBox68 = New Telerik.Reporting.TextBox
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection
        Me.Panel9 = New Telerik.Reporting.Panel
        Me.Panel12 = New Telerik.Reporting.Panel
        Me.TextBox46 = New Telerik.Reporting.TextBox
        Me.TextBox47 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.Panel8 = New Telerik.Reporting.Panel
        Me.Panel11 = New Telerik.Reporting.Panel
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.Panel7 = New Telerik.Reporting.Panel
        Me.TextBox35 = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection
        Me.Panel6 = New Telerik.Reporting.Panel
        Me.TextBox33 = New Telerik.Reporting.TextBox
        Me.TextBox32 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection
        Me.Panel5 = New Telerik.Reporting.Panel
        Me.TextBox31 = New Telerik.Reporting.TextBox
        Me.TextBox30 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection
        Me.Panel3 = New Telerik.Reporting.Panel
        Me.TextBox26 = New Telerik.Reporting.TextBox
        Me.TextBox28 = New Telerik.Reporting.TextBox
        Me.TextBox27 = New Telerik.Reporting.TextBox
        Me.TextBox29 = New Telerik.Reporting.TextBox
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table1 = New Telerik.Reporting.Table
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.Table2 = New Telerik.Reporting.Table
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox49 = New Telerik.Reporting.TextBox
        Me.TextBox51 = New Telerik.Reporting.TextBox
        Me.TextBox53 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.TextBox71 = New Telerik.Reporting.TextBox
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.txtEmailEscola = New Telerik.Reporting.TextBox
        Me.txtFaxEscola = New Telerik.Reporting.TextBox
        Me.txtImpresso = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection
        Me.TextBox48 = New Telerik.Reporting.TextBox
        Me.Panel4 = New Telerik.Reporting.Panel
        Me.TextBox40 = New Telerik.Reporting.TextBox
        Me.TextBox38 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.TextBox37 = New Telerik.Reporting.TextBox
        Me.Panel10 = New Telerik.Reporting.Panel
        Me.TextBox18 = New Telerik.Reporting.TextBox
        Me.TextBox19 = New Telerik.Reporting.TextBox
        Me.TextBox20 = New Telerik.Reporting.TextBox
        Me.TextBox21 = New Telerik.Reporting.TextBox
        Me.TextBox22 = New Telerik.Reporting.TextBox
        Me.TextBox23 = New Telerik.Reporting.TextBox
        Me.TextBox24 = New Telerik.Reporting.TextBox
        Me.TextBox25 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.999996185302734), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox11.StyleName = "Data"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.999996185302734), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox56.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox56.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "DISCIPLINA"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox12.StyleName = "Data"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "10º"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox13.StyleName = "Data"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox41.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox41.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox41.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Bold = False
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "11º"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox14.StyleName = "Data"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox45.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox45.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Bold = False
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "12º"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox15.StyleName = "Data"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5999997854232788), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox50.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox50.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox50.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Bold = False
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "EXAME"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox16.StyleName = "Data"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox52.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox52.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "FINAL"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.517200469970703), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox57.StyleName = "Data"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.517200469970703), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox58.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox58.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "DISCIPLINA"
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.477663993835449), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox70.StyleName = "Data"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.477663993835449), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox69.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox69.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox69.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = "Data"
        Me.TextBox69.Value = "COMPONENTE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox59.StyleName = "Data"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox60.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox60.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox60.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "10º"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox61.StyleName = "Data"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox62.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox62.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox62.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Bold = False
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "11º"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox63.StyleName = "Data"
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox64.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox64.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Navy
        Me.TextBox64.Style.Font.Bold = False
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "12º"
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6009128093719482), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox65.StyleName = "Data"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6009128093719482), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox66.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox66.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox66.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "EXAME"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5019969940185547), Telerik.Reporting.Drawing.Unit.Cm(0.10000000894069672))
        Me.TextBox67.StyleName = "Data"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5019969940185547), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox68.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Bold = False
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "FINAL"
        '
        'groupFooterSection5
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ApresentaMFInalAcessoES", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.groupFooterSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel9})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        '
        'Panel9
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.MediaFinalAcessoSuperior", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.Panel9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.Panel9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel12})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46, Me.TextBox47})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02792586199939251), Telerik.Reporting.Drawing.Unit.Cm(0.05125010013580322))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.666889190673828), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579))
        '
        'TextBox46
        '
        Me.TextBox46.Bindings.Add(New Telerik.Reporting.Binding("Width", "= IIF(Fields.TextoMediaFinalEnsinoSuperior <> ""Média de Acesso ao Ensino Superio" & _
            "r:"", ""10,77cm"", ""5,47cm"")"))
        Me.TextBox46.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.770000457763672), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Color = System.Drawing.Color.Gray
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.TextoMediaFinalEnsinoSuperior"
        '
        'TextBox47
        '
        Me.TextBox47.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.770000457763672), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8968892097473145), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Color = System.Drawing.Color.Black
        Me.TextBox47.Style.Font.Bold = False
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.MediaFinalAcessoSuperior"
        '
        'groupHeaderSection5
        '
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        '
        'groupFooterSection1
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.ApresentaMFInalAcessoCurso", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule3.Style.Visible = False
        Me.groupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel8})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel11})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox43, Me.TextBox44})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.027925560250878334), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.649999618530273), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        '
        'TextBox43
        '
        Me.TextBox43.Bindings.Add(New Telerik.Reporting.Binding("Width", "= IIF(Fields.TextoMediaFinal <> ""Média Final:"", ""7,37cm"", ""2,07cm"")"))
        Me.TextBox43.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.373342037200928), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.Color = System.Drawing.Color.Gray
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= Fields.TextoMediaFinal"
        '
        'TextBox44
        '
        Me.TextBox44.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.373342037200928), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.276658058166504), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Bold = False
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.MediaFinalCurso"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'groupFooterSection
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.ApresentaMFInalAcessoSuperiorCursoSemEF", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.groupFooterSection.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.TextBox34})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.673441886901855), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.Gray
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Média de Acesso ao Ensino Superior (sem o contributo de Educação Física):"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.70009994506836), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.977724075317383), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.MediaFinalAcessoSuperiorCursoSemEF"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'groupFooterSection2
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.ApresentaMFinalCursoSemEF", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.groupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'Panel6
        '
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox32})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.277922630310059), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.MediaFinalCursoSemEF"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3733415603637695), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.Color = System.Drawing.Color.Gray
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Média Final (sem o contributo de Educação Física):"
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel5})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        '
        'Panel5
        '
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox30})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.Color = System.Drawing.Color.Gray
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Curso:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.534583330154419), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.143339157104492), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.NomeCurso"
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        '
        'groupFooterSection4
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.Tecnologico", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule6.Style.Visible = False
        Me.groupFooterSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        '
        'Panel3
        '
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.TextBox28, Me.TextBox27, Me.TextBox29})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(0.09999927878379822))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0735416412353516), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.Color = System.Drawing.Color.Gray
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "{Fields.DescricaoPat}:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.100199818611145), Telerik.Reporting.Drawing.Unit.Cm(0.09999927878379822))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.7902250289917), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "= Fields.NomePat"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.890625), Telerik.Reporting.Drawing.Unit.Cm(0.09999927878379822))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.Color = System.Drawing.Color.Gray
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Nota"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.390826225280762), Telerik.Reporting.Drawing.Unit.Cm(0.09999927878379822))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2870981693267822), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.NotaPat"
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0000996589660645)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table2, Me.TextBox17})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.999996185302734)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5999996662139893)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.499999761581421)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox9)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox10)
        TableGroup2.Name = "group9"
        TableGroup2.ReportItem = Me.TextBox11
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = Me.TextBox56
        TableGroup4.Name = "group10"
        TableGroup4.ReportItem = Me.TextBox12
        TableGroup3.ChildGroups.Add(TableGroup4)
        TableGroup3.Name = "tableGroup1"
        TableGroup3.ReportItem = Me.TextBox1
        TableGroup6.Name = "group11"
        TableGroup6.ReportItem = Me.TextBox13
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.Name = "tableGroup2"
        TableGroup5.ReportItem = Me.TextBox41
        TableGroup8.Name = "group12"
        TableGroup8.ReportItem = Me.TextBox14
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "group6"
        TableGroup7.ReportItem = Me.TextBox45
        TableGroup10.Name = "group13"
        TableGroup10.ReportItem = Me.TextBox15
        TableGroup9.ChildGroups.Add(TableGroup10)
        TableGroup9.Name = "group7"
        TableGroup9.ReportItem = Me.TextBox50
        TableGroup12.Name = "group14"
        TableGroup12.ReportItem = Me.TextBox16
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "group8"
        TableGroup11.ReportItem = Me.TextBox52
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup3)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup7)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.ColumnGroups.Add(TableGroup11)
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComColunaComponente", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule7.Style.Visible = False
        Me.Table1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox56, Me.TextBox11, Me.TextBox1, Me.TextBox12, Me.TextBox41, Me.TextBox13, Me.TextBox45, Me.TextBox14, Me.TextBox50, Me.TextBox15, Me.TextBox52, Me.TextBox16})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        TableGroup13.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup13.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup13)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.9999942779541), Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367))
        '
        'TextBox5
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule8.StopIfTrue = True
        FormattingRule8.Style.Color = System.Drawing.Color.Navy
        FormattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule9.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.999996185302734), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Disciplina"
        '
        'TextBox6
        '
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Nota10Ano"
        '
        'TextBox7
        '
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Nota11Ano"
        '
        'TextBox8
        '
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Nota12Ano"
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5999996662139893), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.NotaExame"
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8, FormattingRule9})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134), Telerik.Reporting.Drawing.Unit.Cm(0.5000003576278687))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.NotaFinal"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.517200946807861)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.477663993835449)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6009128093719482)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.5019969940185547)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox71)
        TableGroup15.Name = "group9"
        TableGroup15.ReportItem = Me.TextBox57
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "tableGroup"
        TableGroup14.ReportItem = Me.TextBox58
        TableGroup17.Name = "group16"
        TableGroup17.ReportItem = Me.TextBox70
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "group15"
        TableGroup16.ReportItem = Me.TextBox69
        TableGroup19.Name = "group10"
        TableGroup19.ReportItem = Me.TextBox59
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Name = "tableGroup1"
        TableGroup18.ReportItem = Me.TextBox60
        TableGroup21.Name = "group11"
        TableGroup21.ReportItem = Me.TextBox61
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Name = "tableGroup2"
        TableGroup20.ReportItem = Me.TextBox62
        TableGroup23.Name = "group12"
        TableGroup23.ReportItem = Me.TextBox63
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "group6"
        TableGroup22.ReportItem = Me.TextBox64
        TableGroup25.Name = "group13"
        TableGroup25.ReportItem = Me.TextBox65
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "group7"
        TableGroup24.ReportItem = Me.TextBox66
        TableGroup27.Name = "group14"
        TableGroup27.ReportItem = Me.TextBox67
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "group8"
        TableGroup26.ReportItem = Me.TextBox68
        Me.Table2.ColumnGroups.Add(TableGroup14)
        Me.Table2.ColumnGroups.Add(TableGroup16)
        Me.Table2.ColumnGroups.Add(TableGroup18)
        Me.Table2.ColumnGroups.Add(TableGroup20)
        Me.Table2.ColumnGroups.Add(TableGroup22)
        Me.Table2.ColumnGroups.Add(TableGroup24)
        Me.Table2.ColumnGroups.Add(TableGroup26)
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComColunaComponente", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule10.Style.Visible = False
        Me.Table2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.Table2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox71, Me.TextBox58, Me.TextBox57, Me.TextBox69, Me.TextBox70, Me.TextBox60, Me.TextBox59, Me.TextBox62, Me.TextBox61, Me.TextBox64, Me.TextBox63, Me.TextBox66, Me.TextBox65, Me.TextBox68, Me.TextBox67})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367))
        Me.Table2.Name = "Table2"
        TableGroup28.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup28.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(TableGroup28)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263))
        '
        'TextBox42
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule11.StopIfTrue = True
        FormattingRule11.Style.Color = System.Drawing.Color.Navy
        FormattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule12.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.517200469970703), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Disciplina"
        '
        'TextBox49
        '
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.Nota10Ano"
        '
        'TextBox51
        '
        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.Nota11Ano"
        '
        'TextBox53
        '
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3007419109344482), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.Nota12Ano"
        '
        'TextBox54
        '
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6009128093719482), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.NotaExame"
        '
        'TextBox55
        '
        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11, FormattingRule12})
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5019969940185547), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= Fields.NotaFinal"
        '
        'TextBox71
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule13.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.477663993835449), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776))
        Me.TextBox71.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "=Fields.Componente"
        '
        'TextBox17
        '
        Me.TextBox17.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Value = " "
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtImpresso, Me.txtTelfEscola, Me.txtIDRelatorio})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.05000000074505806))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215), Telerik.Reporting.Drawing.Unit.Cm(0.8504002690315247))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.495026588439941), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.003331184387207), Telerik.Reporting.Drawing.Unit.Cm(0.45020022988319397))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9966678619384766), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8504002690315247))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.498342514038086), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtImpresso.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.05000000074505806))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.996683120727539), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.05000000074505806))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.099999904632568)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.Panel4, Me.Panel10})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ReportFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        '
        'TextBox48
        '
        Me.TextBox48.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896))
        Me.TextBox48.Value = " "
        '
        'Panel4
        '
        Me.Panel4.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox38, Me.TextBox39, Me.TextBox37})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6999992728233337))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(0.10128580778837204))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.Color = System.Drawing.Color.Gray
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Ano Conclusão:"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.726658344268799), Telerik.Reporting.Drawing.Unit.Cm(0.10128365457057953))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.09959888458252), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.AnoConclusao"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.826457977294922), Telerik.Reporting.Drawing.Unit.Cm(0.10128580778837204))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399796485900879), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.Color = System.Drawing.Color.Gray
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Diploma em:"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.226455688476562), Telerik.Reporting.Drawing.Unit.Cm(0.10128580778837204))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4436557292938232), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= Fields.DataDiploma"
        '
        'Panel10
        '
        Me.Panel10.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9999992847442627))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(6.000001907348633))
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Consta dos documentos arquivados neste Estabelecimento de Ensino com o processo"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.779375076293945), Telerik.Reporting.Drawing.Unit.Cm(2.421044111251831))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0954222679138184), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.ConcelhoEscola"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5989606380462646))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977924346923828), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.CargoServicosAdmin"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.297083377838135), Telerik.Reporting.Drawing.Unit.Cm(4.0989603996276855))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.500000476837158), Telerik.Reporting.Drawing.Unit.Cm(0.9168758988380432))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = " "
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.000200271606445), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.374791383743286), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "{Fields.NProcesso}."
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1027089357376099))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977924346923828), Telerik.Reporting.Drawing.Unit.Cm(0.5583378076553345))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Por ser verdade passei a presente CERTIDÃO que vou assinar e autenticar com o sel" & _
            "o branco em uso neste Estabelecimento de Ensino."
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.Format = "{0:d}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.875), Telerik.Reporting.Drawing.Unit.Cm(2.421044111251831))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5250017642974854), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = ", {Now()}"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.09896183013916))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.977924346923828), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.ChefeSAe"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.599899768829346)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.txtNomeEscola})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.760624647140503))
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.73729133605957), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.572500228881836), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4960415363311768))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.62833309173584))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0197913646698))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox2, Me.TextBox3})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.760624647140503))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(4.799999237060547))
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4999990463256836))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = resources.GetString("TextBox4.Value")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8120825290679932))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "{Fields.ChefeSAe}, {Fields.CargoServicosAdmin} da(o) {Fields.NomeEscola}, certific" & _
            "a que:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40979087352752686))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "CERTIDÃO"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection5
        Group1.GroupHeader = Me.groupHeaderSection5
        Group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group1.Name = "group5"
        Group2.GroupFooter = Me.groupFooterSection1
        Group2.GroupHeader = Me.groupHeaderSection1
        Group2.Name = "group1"
        Group3.GroupFooter = Me.groupFooterSection
        Group3.GroupHeader = Me.groupHeaderSection
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Group3.Name = "group"
        Group4.GroupFooter = Me.groupFooterSection2
        Group4.GroupHeader = Me.groupHeaderSection2
        Group4.Name = "group2"
        Group5.GroupFooter = Me.groupFooterSection3
        Group5.GroupHeader = Me.groupHeaderSection3
        Group5.Name = "group3"
        Group6.GroupFooter = Me.groupFooterSection4
        Group6.GroupHeader = Me.groupHeaderSection4
        Group6.Name = "group4"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5, Group6})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1, Me.ReportHeaderSection1, Me.PageHeaderSection1})
        Me.Name = "RelatorioSEC001"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
End Namespace
