Imports Telerik.Reporting.Expressions
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.S23
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox164.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox164.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "Situação final do(a) Aluno(a)                                      a)"
        'TextBox165
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575!))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.309999942779541!), Telerik.Reporting.Drawing.Unit.Cm(0.4995990991592407!))
        Me.TextBox165.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox165.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "O Responsável pelos Serv. de Adm. Escolar"
        'TextBox166
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310200214385986!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301!), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144!))
        Me.TextBox166.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox166.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "=Fields.Ano4_SituacaoFinalAluno"
        'TextBox167
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.310365676879883!), Telerik.Reporting.Drawing.Unit.Cm(0.49989962577819824!))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301!), Telerik.Reporting.Drawing.Unit.Cm(0.5!))
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox167.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = " "
        'TextBox168
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.440499305725098!), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575!))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301!), Telerik.Reporting.Drawing.Unit.Cm(0.49959897994995117!))
        Me.TextBox168.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox168.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = " "
        'TextBox169
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.44050121307373!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301!), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144!))
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox169.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "=Fields.Ano5_SituacaoFinalAluno"
        'TextBox170
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.57079315185547!), Telerik.Reporting.Drawing.Unit.Cm(0.0004010306438431144!))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.129208564758301!), Telerik.Reporting.Drawing.Unit.Cm(0.49969908595085144!))
        Me.TextBox170.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox170.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "=Fields.Ano6_SituacaoFinalAluno"
        'groupFooterSection3
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622!)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = False
        'groupHeaderSection3
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.aMaisDe6Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule26.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule26})
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(4.54730749130249!)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCurso3, Me.Panel17})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.Before
        'txtCurso3
        Me.txtCurso3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtCurso3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtCurso3.Name = "txtCurso3"
        Me.txtCurso3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453!), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579!))
        Me.txtCurso3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCurso3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCurso3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtCurso3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txtCurso3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0!)
        Me.txtCurso3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.txtCurso3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCurso3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCurso3.Value = "=Fields.NomeCursoCompleto"
        'Panel17
        Me.Panel17.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox171, Me.Panel18})
        Me.Panel17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579!))
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453!), Telerik.Reporting.Drawing.Unit.Cm(3.9102001190185547!))
        Me.Panel17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        'TextBox171
        Me.TextBox171.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453!), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104!))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox171.Style.Font.Bold = True
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "Avaliação"
        'Panel18
        Me.Panel18.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.Panel19, Me.Panel23})
        Me.Panel18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104!))
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453!), Telerik.Reporting.Drawing.Unit.Cm(3.4602000713348389!))
        'Table3
        Me.Table3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas")})
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.80917501449585!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990653991699!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990653991699!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990653991699!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6299996972084045!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6200008988380432!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990653991699!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799990653991699!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6275193691253662!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800004363059998!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800004363059998!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800004363059998!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9800004363059998!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6300004124641418!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9799998998641968!)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6227564811706543!)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox172)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox173)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox174)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox175)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox176)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox177)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox178)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox179)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox180)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox181)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox192)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox193)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox194)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox195)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox196)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox197)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox198)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox199)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox200)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox201)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox202)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox203)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox204)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox205)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox206)
        tableGroup1.Name = "tableGroup"
        group70.Name = "group70"
        group71.Name = "group71"
        group72.Name = "group72"
        group59.Name = "group59"
        group46.Name = "group46"
        group47.Name = "group47"
        group76.Name = "group76"
        group77.Name = "group77"
        group78.Name = "group78"
        group79.Name = "group79"
        group80.Name = "group80"
        group81.Name = "group81"
        group54.Name = "group54"
        group1.Name = "group1"
        group2.Name = "group2"
        group3.Name = "group3"
        group4.Name = "group4"
        group5.Name = "group5"
        group6.Name = "group6"
        group7.Name = "group7"
        group8.Name = "group8"
        group9.Name = "group9"
        group10.Name = "group10"
        group11.Name = "group"
        Me.Table3.ColumnGroups.Add(tableGroup1)
        Me.Table3.ColumnGroups.Add(group70)
        Me.Table3.ColumnGroups.Add(group71)
        Me.Table3.ColumnGroups.Add(group72)
        Me.Table3.ColumnGroups.Add(group59)
        Me.Table3.ColumnGroups.Add(group46)
        Me.Table3.ColumnGroups.Add(group47)
        Me.Table3.ColumnGroups.Add(group76)
        Me.Table3.ColumnGroups.Add(group77)
        Me.Table3.ColumnGroups.Add(group78)
        Me.Table3.ColumnGroups.Add(group79)
        Me.Table3.ColumnGroups.Add(group80)
        Me.Table3.ColumnGroups.Add(group81)
        Me.Table3.ColumnGroups.Add(group54)
        Me.Table3.ColumnGroups.Add(group1)
        Me.Table3.ColumnGroups.Add(group2)
        Me.Table3.ColumnGroups.Add(group3)
        Me.Table3.ColumnGroups.Add(group4)
        Me.Table3.ColumnGroups.Add(group5)
        Me.Table3.ColumnGroups.Add(group6)
        Me.Table3.ColumnGroups.Add(group7)
        Me.Table3.ColumnGroups.Add(group8)
        Me.Table3.ColumnGroups.Add(group9)
        Me.Table3.ColumnGroups.Add(group10)
        Me.Table3.ColumnGroups.Add(group11)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421!))
        Me.Table3.Name = "Table3"
        group55.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group55.Name = "detailTableGroup"
        tableGroup11.ChildGroups.Add(group55)
        tableGroup11.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Componente"))
        tableGroup11.GroupKeepTogether = True
        tableGroup11.Name = "rowGroup"
        tableGroup11.ReportItem = Me.TextBox207
        Me.Table3.RowGroups.Add(tableGroup11)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.69985008239746!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        'TextBox172
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.809179782867432!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox172.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox172.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "=Fields.Disciplina"
        'TextBox173
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.StyleName = ""
        Me.TextBox173.Value = "=Fields.Ano7_2p"
        'TextBox174
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox174.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.StyleName = ""
        Me.TextBox174.Value = "=Fields.Ano7_1p"
        'TextBox175
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.StyleName = ""
        Me.TextBox175.TextWrap = True
        Me.TextBox175.Value = "=Fields.Ano7_3p"
        'TextBox176
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.StyleName = ""
        Me.TextBox176.Value = "=Fields.Ano7_faltas"
        'TextBox177
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.StyleName = ""
        Me.TextBox177.Value = "=Fields.Ano7_cif"
        'TextBox178
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.StyleName = ""
        Me.TextBox178.Value = "=Fields.Ano7_1f"
        'TextBox179
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.StyleName = ""
        Me.TextBox179.Value = "=Fields.Ano7_2f"
        'TextBox180
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6200000047683716!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox180.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.StyleName = ""
        Me.TextBox180.Value = "=Fields.Ano7_cfd"
        'TextBox181
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000190734863!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.StyleName = ""
        Me.TextBox181.Value = "=Fields.Ano8_1p"
        'TextBox192
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.StyleName = ""
        Me.TextBox192.Value = "=Fields.Ano8_2p"
        'TextBox193
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.StyleName = ""
        Me.TextBox193.Value = "=Fields.Ano8_3p"
        'TextBox194
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9799999594688416!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.StyleName = ""
        Me.TextBox194.Value = "=Fields.Ano8_faltas"
        'TextBox195
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6275195479393005!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox195.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox195.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.StyleName = ""
        Me.TextBox195.Value = "=Fields.Ano8_cif"
        'TextBox196
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9800000786781311!), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!))
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.StyleName = ""
        Me.TextBox196.Value = "=Fields.Ano8_1f"
        'TextBox197
        Me.TextBox197.Name = "TextBox197"
    End Sub
End Class
End Namespace
