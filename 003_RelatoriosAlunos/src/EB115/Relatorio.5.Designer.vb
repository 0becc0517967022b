Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim FormattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'FormattingRule21
        '
        FormattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule21.Style.Color = System.Drawing.Color.Navy
        FormattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'FormattingRule22
        '
        FormattingRule22.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna48", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule22.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule22.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox9
        '
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule21, FormattingRule22})
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.C48"
        '
        'TextBox10
        '
        Me.TextBox10.Angle = 0.0R
        Me.TextBox10.CanGrow = False
        '
        'FormattingRule23
        '
        FormattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna47", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule23.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule23.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox10
        '
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule23, FormattingRule21})
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.C47"
        '
        'TextBox11
        '
        Me.TextBox11.Angle = 0.0R
        Me.TextBox11.CanGrow = False
        '
        'FormattingRule24
        '
        FormattingRule24.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna46", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule24.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule24.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox11
        '
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule24, FormattingRule21})
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.C46"
        '
        'TextBox12
        '
        Me.TextBox12.Angle = 0.0R
        Me.TextBox12.CanGrow = False
        '
        'FormattingRule25
        '
        FormattingRule25.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna45", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule25.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule25.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox12
        '
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule25, FormattingRule21})
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.C45"
        '
        'TextBox13
        '
        Me.TextBox13.Angle = 0.0R
        Me.TextBox13.CanGrow = False
        '
        'FormattingRule26
        '
        FormattingRule26.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna44", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule26.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule26.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule26, FormattingRule21})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.C44"
        '
        'TextBox15
        '
        Me.TextBox15.Angle = 0.0R
        Me.TextBox15.CanGrow = False
        '
        'FormattingRule27
        '
        FormattingRule27.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna43", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule27.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule27.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox15
        '
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule27, FormattingRule21})
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.C43"
        '
        'TextBox16
        '
        Me.TextBox16.Angle = 0.0R
        Me.TextBox16.CanGrow = False
        '
        'FormattingRule28
        '
        FormattingRule28.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna42", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule28.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule28.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox16
        '
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule28, FormattingRule21})
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.C42"
        '
        'TextBox18
        '
        Me.TextBox18.Angle = 0.0R
        Me.TextBox18.CanGrow = False
        '
        'FormattingRule29
        '
        FormattingRule29.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna41", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule29.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule29.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox18
        '
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule29, FormattingRule21})
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.C41"
        '
        'TextBox23
        '
        Me.TextBox23.Angle = 0.0R
        Me.TextBox23.CanGrow = False
        '
        'FormattingRule30
        '
        FormattingRule30.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna40", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule30.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule30.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox23
        '
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule30, FormattingRule21})
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000810623169R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.C40"
        '
        'TextBox24
        '
        Me.TextBox24.Angle = 0.0R
        Me.TextBox24.CanGrow = False
        '
        'FormattingRule31
        '
        FormattingRule31.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna39", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule31.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule31.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox24
        '
        Me.TextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule31, FormattingRule21})
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.C39"
        '
        'TextBox25
        '
        Me.TextBox25.Angle = 0.0R
        Me.TextBox25.CanGrow = False
        '
        'FormattingRule32
        '
        FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna38", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule32.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule32.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox25
        '
        Me.TextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32, FormattingRule21})
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9149999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.C38"
        '
        'TextBox27
        '
        Me.TextBox27.Angle = 0.0R
        Me.TextBox27.CanGrow = False
        '
        'FormattingRule33
        '
        FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= Fields.PintarColuna37", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule33.Style.BackgroundColor = System.Drawing.Color.Silver
        FormattingRule33.Style.BorderColor.Default = System.Drawing.Color.White
        FormattingRule33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox27
        '
        Me.TextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule33, FormattingRule21})
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= Fields.C37"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(3.9504008293151855R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox44})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Parametro"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.999998092651367R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149996042251587R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149996042251587R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149996042251587R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9149996042251587R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9150000214576721R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox100)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox96)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox94)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox92)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox90)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox88)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox85)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox83)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox81)
        TableGroup30.Name = "Group4"
        TableGroup30.ReportItem = Me.TextBox73
        TableGroup31.Name = "Group5"
        TableGroup31.ReportItem = Me.TextBox45
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.ChildGroups.Add(TableGroup31)
        TableGroup29.Name = "Group1"
        TableGroup29.ReportItem = Me.TextBox74
        TableGroup32.Name = "Group3"
        TableGroup32.ReportItem = Me.TextBox46
        TableGroup33.Name = "Group2"
        TableGroup33.ReportItem = Me.TextBox78
        TableGroup34.Name = "Group6"
        TableGroup34.ReportItem = Me.TextBox84
        TableGroup35.Name = "Group7"
        TableGroup35.ReportItem = Me.TextBox77
        TableGroup36.Name = "Group8"
        TableGroup36.ReportItem = Me.TextBox80
        TableGroup37.Name = "Group9"
        TableGroup37.ReportItem = Me.TextBox86
        TableGroup38.Name = "Group10"
        TableGroup38.ReportItem = Me.TextBox89
        TableGroup39.Name = "Group11"
        TableGroup39.ReportItem = Me.TextBox91
        TableGroup40.Name = "Group12"
        TableGroup40.ReportItem = Me.TextBox93
        TableGroup41.Name = "Group13"
        TableGroup41.ReportItem = Me.TextBox95
        TableGroup42.Name = "Group14"
        TableGroup42.ReportItem = Me.TextBox134
        TableGroup43.Name = "Group15"
        TableGroup43.ReportItem = Me.TextBox82
        Me.Table2.ColumnGroups.Add(TableGroup29)
        Me.Table2.ColumnGroups.Add(TableGroup32)
        Me.Table2.ColumnGroups.Add(TableGroup33)
        Me.Table2.ColumnGroups.Add(TableGroup34)
        Me.Table2.ColumnGroups.Add(TableGroup35)
        Me.Table2.ColumnGroups.Add(TableGroup36)
        Me.Table2.ColumnGroups.Add(TableGroup37)
        Me.Table2.ColumnGroups.Add(TableGroup38)
        Me.Table2.ColumnGroups.Add(TableGroup39)
        Me.Table2.ColumnGroups.Add(TableGroup40)
        Me.Table2.ColumnGroups.Add(TableGroup41)
        Me.Table2.ColumnGroups.Add(TableGroup42)
        Me.Table2.ColumnGroups.Add(TableGroup43)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox47, Me.TextBox48, Me.TextBox50, Me.TextBox54, Me.TextBox97, Me.TextBox100, Me.TextBox96, Me.TextBox94, Me.TextBox92, Me.TextBox90, Me.TextBox88, Me.TextBox85, Me.TextBox83, Me.TextBox81, Me.TextBox74, Me.TextBox73, Me.TextBox45, Me.TextBox46, Me.TextBox78, Me.TextBox84, Me.TextBox77, Me.TextBox80, Me.TextBox86, Me.TextBox89, Me.TextBox91, Me.TextBox93, Me.TextBox95, Me.TextBox134, Me.TextBox82})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.067908480763435364R))
        Me.Table2.Name = "Table2"
        TableGroup44.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup44.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup44)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.980003356933594R), Telerik.Reporting.Drawing.Unit.Cm(3.749999761581421R))
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = False
    End Sub
End Class
End Namespace
