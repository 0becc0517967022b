Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule26 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox151
        '
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox151.Style.Color = System.Drawing.Color.Black
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "= Fields.Data.Campo21"
        '
        'TextBox152
        '
        Me.TextBox152.CanGrow = False
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota23 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule2.Style.Color = System.Drawing.Color.Red
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.350198745727539R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75294303894042969R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.Color = System.Drawing.Color.Black
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "= Fields.Data.Campo23"
        '
        'TextBox153
        '
        Me.TextBox153.CanGrow = False
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota22 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule4.Style.Color = System.Drawing.Color.Red
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.600002288818359R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74999910593032837R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox153.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox153.Style.Color = System.Drawing.Color.Black
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "= Fields.Data.Campo22"
        '
        'TextBox154
        '
        Me.TextBox154.CanGrow = False
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota26 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule6.Style.Color = System.Drawing.Color.Red
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979883432388306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.Color = System.Drawing.Color.Black
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "= Fields.Data.Campo26"
        '
        'TextBox155
        '
        Me.TextBox155.CanGrow = False
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota27 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule8.Style.Color = System.Drawing.Color.Red
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7, formattingRule8})
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.352298736572266R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74770432710647583R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.Color = System.Drawing.Color.Black
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "= Fields.Data.Campo27"
        '
        'TextBox156
        '
        Me.TextBox156.CanGrow = False
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota25 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule10.Style.Color = System.Drawing.Color.Red
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule10})
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.850200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74979883432388306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.Color = System.Drawing.Color.Black
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "= Fields.Data.Campo25"
        '
        'TextBox157
        '
        Me.TextBox157.CanGrow = False
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota24 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule12.Style.Color = System.Drawing.Color.Red
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11, formattingRule12})
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.103342056274414R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74665790796279907R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox157.Style.Color = System.Drawing.Color.Black
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "= Fields.Data.Campo24"
        '
        'TextBox158
        '
        Me.TextBox158.CanGrow = False
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota28 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule14.Style.Color = System.Drawing.Color.Red
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749800443649292R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox158.Style.Color = System.Drawing.Color.Black
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "= Fields.Data.Campo28"
        '
        'TextBox159
        '
        Me.TextBox159.CanGrow = False
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota33 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule16.Style.Color = System.Drawing.Color.Red
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15, formattingRule16})
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.850214004516602R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495872974395752R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.Color = System.Drawing.Color.Black
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "= Fields.Data.Campo33"
        '
        'TextBox160
        '
        Me.TextBox160.CanGrow = False
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.Color = System.Drawing.Color.Navy
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota31 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule18.Style.Color = System.Drawing.Color.Red
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17, formattingRule18})
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.351453781127929R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74894994497299194R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox160.Style.Color = System.Drawing.Color.Black
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "= Fields.Data.Campo31"
        '
        'TextBox161
        '
        Me.TextBox161.CanGrow = False
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.Color = System.Drawing.Color.Navy
        formattingRule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota32 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule20.Style.Color = System.Drawing.Color.Red
        formattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19, formattingRule20})
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.101255416870117R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7489628791809082R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.Color = System.Drawing.Color.Black
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Fields.Data.Campo32"
        '
        'TextBox162
        '
        Me.TextBox162.CanGrow = False
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota30 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule22.Style.Color = System.Drawing.Color.Red
        formattingRule22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21, formattingRule22})
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.601255416870117R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74874436855316162R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.Color = System.Drawing.Color.Black
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "= Fields.Data.Campo30"
        '
        'TextBox163
        '
        Me.TextBox163.CanGrow = False
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.Color = System.Drawing.Color.Navy
        formattingRule23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota29 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule24.Style.Color = System.Drawing.Color.Red
        formattingRule24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23, formattingRule24})
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.850200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75085663795471191R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.Color = System.Drawing.Color.Black
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Fields.Data.Campo29"
        '
        'TextBox164
        '
        Me.TextBox164.CanGrow = False
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule25.Style.Color = System.Drawing.Color.Navy
        formattingRule25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule26.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota38 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule26.Style.Color = System.Drawing.Color.Red
        formattingRule26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule25, formattingRule26})
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.604801177978516R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520337581634521R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.Color = System.Drawing.Color.Black
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Fields.Data.Campo38"
        '
        'TextBox165
        '
        Me.TextBox165.CanGrow = False
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule27.Style.Color = System.Drawing.Color.Navy
        formattingRule27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota41 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule28.Style.Color = System.Drawing.Color.Red
        formattingRule28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27, formattingRule28})
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.900402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960023164749146R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.Color = System.Drawing.Color.Black
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "= Fields.Data.Campo41"
        '
        'TextBox166
        '
        Me.TextBox166.CanGrow = False
        formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule29.Style.Color = System.Drawing.Color.Navy
        formattingRule29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule30.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota42 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule30.Style.Color = System.Drawing.Color.Red
        formattingRule30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29, formattingRule30})
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.650196075439453R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74961304664611816R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox166.Style.Color = System.Drawing.Color.Black
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "= Fields.Data.Campo42"
        '
        'TextBox167
        '
        Me.TextBox167.CanGrow = False
        formattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule31.Style.Color = System.Drawing.Color.Navy
        formattingRule31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule32.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota40 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule32.Style.Color = System.Drawing.Color.Red
        formattingRule32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule31, formattingRule32})
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.100410461425781R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979205131530762R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Color = System.Drawing.Color.Black
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "= Fields.Data.Campo40"
        '
        'TextBox168
        '
        Me.TextBox168.CanGrow = False
        formattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule33.Style.Color = System.Drawing.Color.Navy
        formattingRule33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule34.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota39 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule34.Style.Color = System.Drawing.Color.Red
        formattingRule34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33, formattingRule34})
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.354598999023438R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520343542098999R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.Color = System.Drawing.Color.Black
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Fields.Data.Campo39"
        '
        'TextBox169
        '
        Me.TextBox169.CanGrow = False
    End Sub
End Class
End Namespace
