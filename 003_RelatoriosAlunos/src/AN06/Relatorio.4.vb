Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.AN06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart11()

        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.34999969601631165R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox289.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox289.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox289.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox289.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.75R)
        Me.TextBox289.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox289.Style.Font.Name = "Times New Roman"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox289.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox289.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "=Fields.Disc12_CFD"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.TextBox174, Me.pb_ImagemGoverno})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.339166641235352R), Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.033124923706055R), Telerik.Reporting.Drawing.Unit.Cm(2.3152081966400146R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.599998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.8997997045516968R))
        Me.TextBox174.Style.Font.Name = "Times New Roman"
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "REPÚBLICA DE ANGOLA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MINISTÉRIO DA EDUCAÇÃO"
        '
        'pb_ImagemGoverno
        '
        Me.pb_ImagemGoverno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.832291603088379R), Telerik.Reporting.Drawing.Unit.Cm(0.19854165613651276R))
        Me.pb_ImagemGoverno.Name = "pb_ImagemGoverno"
        Me.pb_ImagemGoverno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R))
        Me.pb_ImagemGoverno.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.78559559583663941R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.36950510740280151R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0969154834747314R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.7117910385131836R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.34999966621398926R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3500002920627594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7496488094329834R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9559015035629272R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox74)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 51, Me.TextBox105)
        Me.Table1.Body.SetCellContent(0, 52, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox66)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox242)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox68)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox80)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox168)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox36)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox37)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox176)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox46)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox170)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox42)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox76)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox93)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox139)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox62)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox172)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox65)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 49, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox173)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox71)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 50, Me.TextBox102)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox23
        tableGroup.ChildGroups.Add(group8)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox1
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox24
        tableGroup1.ChildGroups.Add(group9)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox3
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox25
        tableGroup2.ChildGroups.Add(group10)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox5
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox26
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox17
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox19
        group12.ChildGroups.Add(group5)
        group12.ChildGroups.Add(group6)
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox27
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox29
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox30
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox31
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox32
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox33
        group.ChildGroups.Add(group11)
        group.ChildGroups.Add(group12)
        group.ChildGroups.Add(group14)
        group.ChildGroups.Add(group15)
        group.ChildGroups.Add(group16)
        group.ChildGroups.Add(group17)
        group.ChildGroups.Add(group18)
        group.Name = "group"
        group.ReportItem = Me.TextBox7
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox117
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox86
        group69.Name = "group69"
        group69.ReportItem = Me.TextBox83
        group4.ChildGroups.Add(group68)
        group4.ChildGroups.Add(group69)
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox34
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox120
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox106
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox109
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox112
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox115
        group1.ChildGroups.Add(group2)
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group20)
        group1.ChildGroups.Add(group22)
        group1.ChildGroups.Add(group24)
        group1.ChildGroups.Add(group26)
        group1.ChildGroups.Add(group28)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox370
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox11
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox94
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox121
        group32.ChildGroups.Add(group70)
        group32.ChildGroups.Add(group71)
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox21
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox38
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox41
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox44
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox47
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox50
        group29.ChildGroups.Add(group30)
        group29.ChildGroups.Add(group32)
        group29.ChildGroups.Add(group21)
        group29.ChildGroups.Add(group25)
        group29.ChildGroups.Add(group33)
        group29.ChildGroups.Add(group35)
        group29.ChildGroups.Add(group39)
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox9
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox53
        group66.Name = "group66"
        group66.ReportItem = Me.TextBox100
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox123
        group37.ChildGroups.Add(group66)
        group37.ChildGroups.Add(group67)
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox35
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox43
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox58
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox61
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox64
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox70
        group40.ChildGroups.Add(group41)
        group40.ChildGroups.Add(group37)
        group40.ChildGroups.Add(group27)
        group40.ChildGroups.Add(group34)
        group40.ChildGroups.Add(group42)
        group40.ChildGroups.Add(group44)
        group40.ChildGroups.Add(group46)
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox52
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox73
        group63.Name = "group63"
        group63.ReportItem = Me.TextBox103
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox124
        group36.ChildGroups.Add(group63)
        group36.ChildGroups.Add(group65)
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox40
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox60
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox75
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox78
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox81
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox84
        group3.ChildGroups.Add(group23)
        group3.ChildGroups.Add(group36)
        group3.ChildGroups.Add(group47)
        group3.ChildGroups.Add(group49)
        group3.ChildGroups.Add(group51)
        group3.ChildGroups.Add(group53)
        group3.ChildGroups.Add(group55)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox72
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox55
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox111
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox122
        group48.ChildGroups.Add(group59)
        group48.ChildGroups.Add(group61)
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox56
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox89
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox92
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox95
        group62.Name = "group62"
        group62.ReportItem = Me.TextBox98
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox101
        group31.ChildGroups.Add(group38)
        group31.ChildGroups.Add(group48)
        group31.ChildGroups.Add(group56)
        group31.ChildGroups.Add(group58)
        group31.ChildGroups.Add(group60)
        group31.ChildGroups.Add(group62)
        group31.ChildGroups.Add(group64)
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox69
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox67
        group45.ChildGroups.Add(group50)
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox91
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox77
        group54.ChildGroups.Add(group57)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox108
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnGroups.Add(group1)
        Me.Table1.ColumnGroups.Add(group29)
        Me.Table1.ColumnGroups.Add(group40)
        Me.Table1.ColumnGroups.Add(group3)
        Me.Table1.ColumnGroups.Add(group31)
        Me.Table1.ColumnGroups.Add(group45)
        Me.Table1.ColumnGroups.Add(group54)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox6, Me.TextBox8, Me.TextBox10, Me.TextBox12, Me.TextBox14, Me.TextBox16, Me.TextBox18, Me.TextBox20, Me.TextBox22, Me.TextBox54, Me.TextBox74, Me.TextBox63, Me.TextBox90, Me.TextBox105, Me.TextBox114, Me.TextBox15, Me.TextBox13, Me.TextBox66, Me.TextBox242, Me.TextBox28, Me.TextBox57, Me.TextBox68, Me.TextBox80, Me.TextBox168, Me.TextBox36, Me.TextBox37, Me.TextBox49, Me.TextBox87, Me.TextBox176, Me.TextBox39, Me.TextBox46, Me.TextBox170, Me.TextBox42, Me.TextBox59, Me.TextBox76, Me.TextBox93, Me.TextBox139, Me.TextBox45, Me.TextBox62, Me.TextBox79, Me.TextBox96, Me.TextBox172, Me.TextBox48, Me.TextBox65, Me.TextBox82, Me.TextBox99, Me.TextBox173, Me.TextBox51, Me.TextBox71, Me.TextBox85, Me.TextBox102, Me.TextBox1, Me.TextBox23, Me.TextBox3, Me.TextBox24, Me.TextBox5, Me.TextBox25, Me.TextBox7, Me.TextBox26, Me.TextBox27, Me.TextBox17, Me.TextBox19, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox370, Me.TextBox117, Me.TextBox34, Me.TextBox86, Me.TextBox83, Me.TextBox120, Me.TextBox106, Me.TextBox109, Me.TextBox112, Me.TextBox115, Me.TextBox9, Me.TextBox11, Me.TextBox21, Me.TextBox94, Me.TextBox121, Me.TextBox38, Me.TextBox41, Me.TextBox44, Me.TextBox47, Me.TextBox50, Me.TextBox52, Me.TextBox53, Me.TextBox35, Me.TextBox100, Me.TextBox123, Me.TextBox43, Me.TextBox58, Me.TextBox61, Me.TextBox64, Me.TextBox70, Me.TextBox72, Me.TextBox73, Me.TextBox40, Me.TextBox103, Me.TextBox124, Me.TextBox60, Me.TextBox75, Me.TextBox78, Me.TextBox81, Me.TextBox84, Me.TextBox69, Me.TextBox55, Me.TextBox56, Me.TextBox111, Me.TextBox122, Me.TextBox89, Me.TextBox92, Me.TextBox95, Me.TextBox98, Me.TextBox101, Me.TextBox91, Me.TextBox67, Me.TextBox108, Me.TextBox77})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68375015258789R), Telerik.Reporting.Drawing.Unit.Cm(1.9953125715255737R))
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
