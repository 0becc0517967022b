Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart11()
        Dim TableGroup192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup194 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup199 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup200 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup202 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup205 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup208 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox271.Value = "Classificação interna (CI)"
        Me.TextBox272.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox272.Style.Font.Bold = False
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox272.Value = "Classificação externa (CE)"
        Me.TextBox273.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.5009846687316895R))
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox273.Style.Font.Bold = False
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox273.Value = "Horas realizadas (NH2)"
        Me.TextBox274.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456310272217R), Telerik.Reporting.Drawing.Unit.Cm(4.2007880210876465R))
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359999895095825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox274.Style.Font.Bold = False
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox274.Value = "= Fields.Entidade12"
        Me.TextBox275.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.2007880210876465R))
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox275.Style.Font.Bold = False
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox275.Value = "Entidade de acolhimento"
        Me.TextBox276.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9139577150344849R), Telerik.Reporting.Drawing.Unit.Cm(3.700590133666992R))
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.920000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox276.Style.Font.Bold = False
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox276.Value = "(Ano Letivo {Fields.AnoLetivo12})"
        Me.TextBox277.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(3.700590133666992R))
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox277.Style.Font.Bold = True
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox277.Value = "12º Ano"
        Me.TextBox278.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999783635139465R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox278.Style.Font.Bold = False
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox278.Value = "Classificação final da FCT"
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4749977588653564R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox279.Style.Font.Bold = False
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox279.Value = "= Fields.FCTFinal"
        Me.TextBox280.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.05708122253418R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox280.Style.Font.Bold = False
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox280.Value = "({Fields.FCTFinalExtenso}) Valores"
        Me.TextBox281.CanGrow = False
        Me.TextBox281.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.127187728881836R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox281.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox281.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox281.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox281.Style.Font.Underline = False
        Me.TextBox281.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox281.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "FORMAÇÃO EM CONTEXTO DE TRABALHO"
        Me.HtmlTextBox1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.HtmlTextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.HtmlTextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "=Fields.NomeCursoCompleto"
        Me.TextBox350.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox350.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox350.Style.Font.Bold = True
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "Avaliação"
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.Visible = False
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(8.158740997314453R)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox2, Me.Panel29, Me.Panel34, Me.TextBox414})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.Style.Visible = False
        Me.HtmlTextBox2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.HtmlTextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.HtmlTextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.HtmlTextBox2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.HtmlTextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "=Fields.NomeCursoCompleto"
        Me.Panel29.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel30, Me.Panel31})
        Me.Panel29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0564051866531372R))
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.5697078704834R), Telerik.Reporting.Drawing.Unit.Cm(3.4601998329162598R))
        Me.Panel29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Panel30.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5, Me.Panel35})
        Me.Panel30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-4.6102121586955036E-07R))
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.5697078704834R), Telerik.Reporting.Drawing.Unit.Cm(3.460200071334839R))
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.809174537658691R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799988269805908R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799988269805908R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799988269805908R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6299995183944702R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6200007796287537R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799988269805908R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799988269805908R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6275191903114319R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799994826316833R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6199998259544373R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox314)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox315)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox316)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox317)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox318)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox319)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox320)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox321)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox322)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox323)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox324)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox342)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox343)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox344)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox345)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox346)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox347)
        TableGroup192.Name = "tableGroup"
        TableGroup193.Name = "group70"
        TableGroup194.Name = "group71"
        TableGroup195.Name = "group72"
        TableGroup196.Name = "group59"
        TableGroup197.Name = "group46"
        TableGroup198.Name = "group47"
        TableGroup199.Name = "group76"
        TableGroup200.Name = "group77"
        TableGroup201.Name = "group78"
        TableGroup202.Name = "group79"
        TableGroup203.Name = "group80"
        TableGroup204.Name = "group81"
        TableGroup205.Name = "group54"
        TableGroup206.Name = "group1"
        TableGroup207.Name = "group2"
        TableGroup208.Name = "group3"
        Me.Table5.ColumnGroups.Add(TableGroup192)
        Me.Table5.ColumnGroups.Add(TableGroup193)
        Me.Table5.ColumnGroups.Add(TableGroup194)
        Me.Table5.ColumnGroups.Add(TableGroup195)
        Me.Table5.ColumnGroups.Add(TableGroup196)
        Me.Table5.ColumnGroups.Add(TableGroup197)
        Me.Table5.ColumnGroups.Add(TableGroup198)
        Me.Table5.ColumnGroups.Add(TableGroup199)
        Me.Table5.ColumnGroups.Add(TableGroup200)
        Me.Table5.ColumnGroups.Add(TableGroup201)
        Me.Table5.ColumnGroups.Add(TableGroup202)
        Me.Table5.ColumnGroups.Add(TableGroup203)
        Me.Table5.ColumnGroups.Add(TableGroup204)
        Me.Table5.ColumnGroups.Add(TableGroup205)
        Me.Table5.ColumnGroups.Add(TableGroup206)
        Me.Table5.ColumnGroups.Add(TableGroup207)
        Me.Table5.ColumnGroups.Add(TableGroup208)
        Me.Table5.ColumnHeadersPrintOnEveryPage = True
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox324, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox357})
        Me.Table5.KeepTogether = False
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.Table5.Name = "Table5"
        TableGroup210.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        TableGroup210.Name = "detailTableGroup"
        TableGroup209.ChildGroups.Add(TableGroup210)
        TableGroup209.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Componente"))
        TableGroup209.GroupKeepTogether = True
        TableGroup209.Name = "rowGroup"
        TableGroup209.ReportItem = Me.TextBox357
        Me.Table5.RowGroups.Add(TableGroup209)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.567089080810547R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.Table5.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.809179782867432R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox314.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox314.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "=Fields.Disciplina"
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox315.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.StyleName = ""
        Me.TextBox315.Value = "=Fields.Ano7_2p"
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox316.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox316.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.StyleName = ""
        Me.TextBox316.Value = "=Fields.Ano7_1p"
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox317.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.StyleName = ""
        Me.TextBox317.TextWrap = True
        Me.TextBox317.Value = "=Fields.Ano7_3p"
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox318.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox318.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox318.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.StyleName = ""
        Me.TextBox318.Value = "=Fields.Ano7_faltas"
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox319.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.StyleName = ""
        Me.TextBox319.Value = "=Fields.Ano7_cif"
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox320.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.StyleName = ""
        Me.TextBox320.Value = "=Fields.Ano7_1f"
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox321.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.StyleName = ""
        Me.TextBox321.Value = "=Fields.Ano7_2f"
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox322.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox322.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.StyleName = ""
        Me.TextBox322.Value = "=Fields.Ano7_cfd"
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox323.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox323.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.StyleName = ""
        Me.TextBox323.Value = "=Fields.Ano8_1p"
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox324.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.StyleName = ""
        Me.TextBox324.Value = "=Fields.Ano8_2p"
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox342.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.StyleName = ""
        Me.TextBox342.Value = "=Fields.Ano8_3p"
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox343.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox343.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.StyleName = ""
        Me.TextBox343.Value = "=Fields.Ano8_faltas"
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6275195479393005R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox344.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.StyleName = ""
        Me.TextBox344.Value = "=Fields.Ano8_cif"
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.StyleName = ""
        Me.TextBox345.Value = "=Fields.Ano8_1f"
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox346.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.StyleName = ""
        Me.TextBox346.Value = "=Fields.Ano8_2f"
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6199999451637268R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
        Me.TextBox347.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox347.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox347.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.StyleName = ""
        Me.TextBox347.Value = "=Fields.Ano8_cfd"
        Me.Panel35.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox393, Me.TextBox394, Me.TextBox395, Me.TextBox396, Me.TextBox397, Me.TextBox398})
        Me.Panel35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.460200309753418R))
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.56970977783203R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
    End Sub
End Class
End Namespace
