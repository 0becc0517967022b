Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim FormattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox47
        '
        FormattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule13.Style.Color = System.Drawing.Color.Navy
        FormattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13})
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.Black
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.NumAluno"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = False
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule14.Style.Color = System.Drawing.Color.Navy
        FormattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.NomeAluno"
        '
        'TextBox50
        '
        Me.TextBox50.Angle = 0.0R
        Me.TextBox50.CanGrow = False
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna1", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule15.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule15.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule16.Style.Color = System.Drawing.Color.Navy
        FormattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15, FormattingRule16})
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.C1"
        '
        'TextBox54
        '
        Me.TextBox54.Angle = 0.0R
        Me.TextBox54.CanGrow = False
        FormattingRule17.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna2", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule17.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule17.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule17, FormattingRule13})
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.C2"
        '
        'TextBox97
        '
        Me.TextBox97.Angle = 0.0R
        Me.TextBox97.CanGrow = False
        FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna12", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule18.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule18.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule13, FormattingRule18})
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Color = System.Drawing.Color.Black
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.C12"
        '
        'TextBox100
        '
        Me.TextBox100.Angle = 0.0R
        Me.TextBox100.CanGrow = False
        FormattingRule19.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna11", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule19.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule19.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule19, FormattingRule13})
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Color = System.Drawing.Color.Black
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.C11"
        '
        'TextBox96
        '
        Me.TextBox96.Angle = 0.0R
        Me.TextBox96.CanGrow = False
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna10", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule20.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule20.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule20, FormattingRule13})
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox96.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Color = System.Drawing.Color.Black
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.C10"
        '
        'TextBox94
        '
        Me.TextBox94.Angle = 0.0R
        Me.TextBox94.CanGrow = False
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna9", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule21.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule21.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule21, FormattingRule13})
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox94.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Black
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.C9"
        '
        'TextBox92
        '
        Me.TextBox92.Angle = 0.0R
        Me.TextBox92.CanGrow = False
        FormattingRule22.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna8", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule22.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule22.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule22, FormattingRule13})
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Black
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= Fields.C8"
        '
        'TextBox90
        '
        Me.TextBox90.Angle = 0.0R
        Me.TextBox90.CanGrow = False
        FormattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna7", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule23.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule23.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule23, FormattingRule13})
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Color = System.Drawing.Color.Black
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.C7"
        '
        'TextBox88
        '
        Me.TextBox88.Angle = 0.0R
        Me.TextBox88.CanGrow = False
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna6", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule24.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule24.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule24, FormattingRule13})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150001406669617R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Color = System.Drawing.Color.Black
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= Fields.C6"
        '
        'TextBox85
        '
        Me.TextBox85.Angle = 0.0R
        Me.TextBox85.CanGrow = False
        FormattingRule25.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna5", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule25.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule25.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule25, FormattingRule13})
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "= Fields.C5"
        '
        'TextBox83
        '
        Me.TextBox83.Angle = 0.0R
        Me.TextBox83.CanGrow = False
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna4", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule26.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule26.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule26, FormattingRule13})
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= Fields.C4"
        '
        'TextBox81
        '
        Me.TextBox81.Angle = 0.0R
        Me.TextBox81.CanGrow = False
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna3", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule27.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule27.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule27, FormattingRule13})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox81.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "= Fields.C3"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.8181090354919434R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Value = ""
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'GroupHeaderSection3
        '
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde12", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule28.Style.Visible = False
        Me.GroupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule28})
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(3.900202751159668R)
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6, Me.TextBox104})
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Parametro"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.999999523162842R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149999022483826R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox167)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox168)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox169)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox170)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox171)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox172)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox173)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox174)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox175)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox176)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox177)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox178)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox179)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox180)
        TableGroup2.Name = "Group4"
        TableGroup2.ReportItem = Me.TextBox181
        TableGroup3.Name = "Group5"
        TableGroup3.ReportItem = Me.TextBox182
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup3)
        TableGroup1.Name = "Group1"
        TableGroup1.ReportItem = Me.TextBox183
        TableGroup4.Name = "Group3"
        TableGroup4.ReportItem = Me.TextBox184
        TableGroup5.Name = "Group2"
        TableGroup5.ReportItem = Me.TextBox185
        TableGroup6.Name = "Group6"
        TableGroup6.ReportItem = Me.TextBox186
        TableGroup7.Name = "Group7"
        TableGroup7.ReportItem = Me.TextBox187
        TableGroup8.Name = "Group8"
        TableGroup8.ReportItem = Me.TextBox188
        TableGroup9.Name = "Group9"
        TableGroup9.ReportItem = Me.TextBox189
        TableGroup10.Name = "Group10"
        TableGroup10.ReportItem = Me.TextBox190
        TableGroup11.Name = "Group11"
        TableGroup11.ReportItem = Me.TextBox191
        TableGroup12.Name = "Group12"
        TableGroup12.ReportItem = Me.TextBox192
        TableGroup13.Name = "Group13"
        TableGroup13.ReportItem = Me.TextBox193
        TableGroup14.Name = "Group14"
        TableGroup14.ReportItem = Me.TextBox194
        TableGroup15.Name = "Group15"
        TableGroup15.ReportItem = Me.TextBox195
        Me.Table6.ColumnGroups.Add(TableGroup1)
        Me.Table6.ColumnGroups.Add(TableGroup4)
        Me.Table6.ColumnGroups.Add(TableGroup5)
        Me.Table6.ColumnGroups.Add(TableGroup6)
        Me.Table6.ColumnGroups.Add(TableGroup7)
        Me.Table6.ColumnGroups.Add(TableGroup8)
        Me.Table6.ColumnGroups.Add(TableGroup9)
        Me.Table6.ColumnGroups.Add(TableGroup10)
        Me.Table6.ColumnGroups.Add(TableGroup11)
        Me.Table6.ColumnGroups.Add(TableGroup12)
        Me.Table6.ColumnGroups.Add(TableGroup13)
        Me.Table6.ColumnGroups.Add(TableGroup14)
        Me.Table6.ColumnGroups.Add(TableGroup15)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox183, Me.TextBox181, Me.TextBox182, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.018107743933796883R))
        Me.Table6.Name = "Table6"
        TableGroup16.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup16.Name = "DetailGroup"
        Me.Table6.RowGroups.Add(TableGroup16)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.980003356933594R), Telerik.Reporting.Drawing.Unit.Cm(3.749999761581421R))
        '
        'TextBox167
        '
        Me.TextBox167.CanGrow = False
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule29.Style.Color = System.Drawing.Color.Navy
        FormattingRule29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule29})
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.Color = System.Drawing.Color.Black
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.NumAluno"
        '
        'TextBox168
        '
        Me.TextBox168.CanGrow = False
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule30.Style.Color = System.Drawing.Color.Navy
        FormattingRule30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30})
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.Color = System.Drawing.Color.Black
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Fields.NomeAluno"
        '
        'TextBox169
        '
        Me.TextBox169.Angle = 0.0R
        Me.TextBox169.CanGrow = False
    End Sub
End Class
End Namespace
