Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
    Private Sub InitializeComponentPart9()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox465
        '
        Me.TextBox465.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox465.KeepTogether = False
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4056943356990814R))
        Me.TextBox465.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox465.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox465.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox465.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox465.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox465.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox465.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox465.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox465.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox465.StyleName = ""
        Me.TextBox465.Value = "= GetValue(Fields.Disciplina24_2_Professor)"
        '
        'TextBox414
        '
        Me.TextBox414.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8999998569488525R))
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.957831382751465R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox414.Style.Color = System.Drawing.Color.Navy
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por" & _
    " professor"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox83, Me.Table1})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8999998569488525R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.957831382751465R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox83.Style.Color = System.Drawing.Color.Navy
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por" & _
    " professor"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978350400924683R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5199971199035645R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999953985214233R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999953985214233R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4200001060962677R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996292591095R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199996888637543R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999974846839905R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4199999272823334R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.41999974846839905R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5034645795822144R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4056946635246277R)))
        Me.Table1.Body.SetCellContent(0, 50, Me.TextBox82)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox85)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox91)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox93)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox94)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox103)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox104)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox105)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox106)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox109)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox110)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox111)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox119)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox120)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox132)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox95)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox345)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox128)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox344)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox354)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox385)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox365)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox376)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox386)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox412)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox404)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox410)
        Me.Table1.Body.SetCellContent(0, 49, Me.TextBox413)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox133
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox134
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox135
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox136
        group3.ChildGroups.Add(group6)
        group3.ChildGroups.Add(group4)
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox137
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox138
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox139
        group7.ChildGroups.Add(group8)
        group7.ChildGroups.Add(group11)
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox140
        tableGroup2.ChildGroups.Add(group3)
        tableGroup2.ChildGroups.Add(group7)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox146
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox338
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox339
        group19.ChildGroups.Add(group20)
        group19.ChildGroups.Add(group23)
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox340
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox341
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox342
        group25.ChildGroups.Add(group26)
        group25.ChildGroups.Add(group29)
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox343
        group18.ChildGroups.Add(group19)
        group18.ChildGroups.Add(group25)
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox347
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox348
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox349
        group16.ChildGroups.Add(group30)
        group16.ChildGroups.Add(group33)
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox350
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox351
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox352
        group35.ChildGroups.Add(group36)
        group35.ChildGroups.Add(group39)
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox353
        group15.ChildGroups.Add(group16)
        group15.ChildGroups.Add(group35)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox357
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox358
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox359
        group47.ChildGroups.Add(group49)
        group47.ChildGroups.Add(group52)
        group47.Name = "group47"
        group47.ReportItem = Me.TextBox360
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox361
        group153.Name = "group153"
        group153.ReportItem = Me.TextBox362
        group54.ChildGroups.Add(group55)
        group54.ChildGroups.Add(group153)
        group54.Name = "group54"
        group54.ReportItem = Me.TextBox363
        group46.ChildGroups.Add(group47)
        group46.ChildGroups.Add(group54)
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox367
        group162.Name = "group162"
        group162.ReportItem = Me.TextBox368
        group165.Name = "group165"
        group165.ReportItem = Me.TextBox369
        group161.ChildGroups.Add(group162)
        group161.ChildGroups.Add(group165)
        group161.Name = "group161"
        group161.ReportItem = Me.TextBox370
        group168.Name = "group168"
        group168.ReportItem = Me.TextBox371
        group171.Name = "group171"
        group171.ReportItem = Me.TextBox372
        group167.ChildGroups.Add(group168)
        group167.ChildGroups.Add(group171)
        group167.Name = "group167"
        group167.ReportItem = Me.TextBox373
        group160.ChildGroups.Add(group161)
        group160.ChildGroups.Add(group167)
        group160.Name = "group160"
        group160.ReportItem = Me.TextBox377
        group180.Name = "group180"
        group180.ReportItem = Me.TextBox378
        group183.Name = "group183"
        group183.ReportItem = Me.TextBox379
        group179.ChildGroups.Add(group180)
        group179.ChildGroups.Add(group183)
        group179.Name = "group179"
        group179.ReportItem = Me.TextBox380
        group186.Name = "group186"
        group186.ReportItem = Me.TextBox381
        group189.Name = "group189"
        group189.ReportItem = Me.TextBox382
        group185.ChildGroups.Add(group186)
        group185.ChildGroups.Add(group189)
        group185.Name = "group185"
        group185.ReportItem = Me.TextBox383
        group178.ChildGroups.Add(group179)
        group178.ChildGroups.Add(group185)
        group178.Name = "group178"
        group178.ReportItem = Me.TextBox387
        group198.Name = "group198"
        group198.ReportItem = Me.TextBox388
        group201.Name = "group201"
        group201.ReportItem = Me.TextBox389
        group197.ChildGroups.Add(group198)
        group197.ChildGroups.Add(group201)
        group197.Name = "group197"
        group197.ReportItem = Me.TextBox390
        group204.Name = "group204"
        group204.ReportItem = Me.TextBox391
        group207.Name = "group207"
        group207.ReportItem = Me.TextBox392
        group203.ChildGroups.Add(group204)
        group203.ChildGroups.Add(group207)
        group203.Name = "group203"
        group203.ReportItem = Me.TextBox393
        group196.ChildGroups.Add(group197)
        group196.ChildGroups.Add(group203)
        group196.Name = "group196"
        group196.ReportItem = Me.TextBox397
        group216.Name = "group216"
        group216.ReportItem = Me.TextBox398
        group219.Name = "group219"
        group219.ReportItem = Me.TextBox399
        group215.ChildGroups.Add(group216)
        group215.ChildGroups.Add(group219)
        group215.Name = "group215"
        group215.ReportItem = Me.TextBox400
        group222.Name = "group222"
        group222.ReportItem = Me.TextBox401
        group225.Name = "group225"
        group225.ReportItem = Me.TextBox402
        group221.ChildGroups.Add(group222)
        group221.ChildGroups.Add(group225)
        group221.Name = "group221"
        group221.ReportItem = Me.TextBox403
        group214.ChildGroups.Add(group215)
        group214.ChildGroups.Add(group221)
        group214.Name = "group214"
        group214.ReportItem = Me.TextBox407
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox84
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox108
        group22.ChildGroups.Add(group24)
        group22.ChildGroups.Add(group31)
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox96
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox90
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox102
        group34.ChildGroups.Add(group37)
        group34.ChildGroups.Add(group43)
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox89
        group21.ChildGroups.Add(group22)
        group21.ChildGroups.Add(group34)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox101
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox121
        group44.Name = "group44"
        group44.ReportItem = Me.TextBox127
        group28.ChildGroups.Add(group32)
        group28.ChildGroups.Add(group44)
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox122
        group51.Name = "group51"
        group51.ReportItem = Me.TextBox143
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox142
        group50.ChildGroups.Add(group51)
        group50.ChildGroups.Add(group57)
        group50.Name = "group50"
        group50.ReportItem = Me.TextBox346
        group27.ChildGroups.Add(group28)
        group27.ChildGroups.Add(group50)
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox141
        group48.Name = "group48"
        group48.ReportItem = Me.TextBox355
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox364
        group40.ChildGroups.Add(group48)
        group40.ChildGroups.Add(group58)
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox366
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox375
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox384
        group60.ChildGroups.Add(group61)
        group60.ChildGroups.Add(group64)
        group60.Name = "group60"
        group60.ReportItem = Me.TextBox356
        group38.ChildGroups.Add(group40)
        group38.ChildGroups.Add(group60)
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox374
        group59.Name = "group59"
        group59.ReportItem = Me.TextBox406
        group65.Name = "group65"
        group65.ReportItem = Me.TextBox411
        group56.ChildGroups.Add(group59)
        group56.ChildGroups.Add(group65)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox394
        group68.Name = "group68"
        group68.ReportItem = Me.TextBox396
        group71.Name = "group71"
        group71.ReportItem = Me.TextBox409
        group67.ChildGroups.Add(group68)
        group67.ChildGroups.Add(group71)
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox395
        group53.ChildGroups.Add(group56)
        group53.ChildGroups.Add(group67)
        group53.Name = "group53"
        group53.ReportItem = Me.TextBox405
        group232.Name = "group232"
        group232.ReportItem = Me.TextBox408
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group18)
        Me.Table1.ColumnGroups.Add(group15)
        Me.Table1.ColumnGroups.Add(group46)
        Me.Table1.ColumnGroups.Add(group160)
        Me.Table1.ColumnGroups.Add(group178)
        Me.Table1.ColumnGroups.Add(group196)
        Me.Table1.ColumnGroups.Add(group214)
        Me.Table1.ColumnGroups.Add(group21)
        Me.Table1.ColumnGroups.Add(group27)
        Me.Table1.ColumnGroups.Add(group38)
        Me.Table1.ColumnGroups.Add(group53)
        Me.Table1.ColumnGroups.Add(group232)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox82, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox119, Me.TextBox120, Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox113, Me.TextBox95, Me.TextBox107, Me.TextBox114, Me.TextBox345, Me.TextBox128, Me.TextBox344, Me.TextBox354, Me.TextBox385, Me.TextBox365, Me.TextBox376, Me.TextBox386, Me.TextBox412, Me.TextBox404, Me.TextBox410, Me.TextBox413, Me.TextBox133, Me.TextBox134, Me.TextBox146, Me.TextBox137, Me.TextBox135, Me.TextBox136, Me.TextBox140, Me.TextBox138, Me.TextBox139, Me.TextBox347, Me.TextBox340, Me.TextBox338, Me.TextBox339, Me.TextBox343, Me.TextBox341, Me.TextBox342, Me.TextBox357, Me.TextBox350, Me.TextBox348, Me.TextBox349, Me.TextBox353, Me.TextBox351, Me.TextBox352, Me.TextBox367, Me.TextBox360, Me.TextBox358, Me.TextBox359, Me.TextBox363, Me.TextBox361, Me.TextBox362, Me.TextBox377, Me.TextBox370, Me.TextBox368, Me.TextBox369, Me.TextBox373, Me.TextBox371, Me.TextBox372, Me.TextBox387, Me.TextBox380, Me.TextBox378, Me.TextBox379, Me.TextBox383, Me.TextBox381, Me.TextBox382, Me.TextBox397, Me.TextBox390, Me.TextBox388, Me.TextBox389, Me.TextBox393, Me.TextBox391, Me.TextBox392, Me.TextBox407, Me.TextBox400, Me.TextBox398, Me.TextBox399, Me.TextBox403, Me.TextBox401, Me.TextBox402, Me.TextBox101, Me.TextBox96, Me.TextBox84, Me.TextBox108, Me.TextBox89, Me.TextBox90, Me.TextBox102, Me.TextBox141, Me.TextBox122, Me.TextBox121, Me.TextBox127, Me.TextBox346, Me.TextBox143, Me.TextBox142, Me.TextBox374, Me.TextBox366, Me.TextBox355, Me.TextBox364, Me.TextBox356, Me.TextBox375, Me.TextBox384, Me.TextBox405, Me.TextBox394, Me.TextBox406, Me.TextBox411, Me.TextBox395, Me.TextBox396, Me.TextBox409, Me.TextBox408})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.681293487548828R), Telerik.Reporting.Drawing.Unit.Cm(1.7060950994491577R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
#End Region

End Class
End Namespace
