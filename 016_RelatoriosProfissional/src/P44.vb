Partial Public Class P44
    Inherits Global.Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()

        Dim formattingRule3 As Global.Telerik.Reporting.Drawing.FormattingRule = New Global.Telerik.Reporting.Drawing.FormattingRule()
'
'TextBox76
'
formattingRule3.Filters.Add(New Global.Telerik.Reporting.Filter("= RowNumber()%2", Global.Telerik.Reporting.FilterOperator.Equal, "0"))
formattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
Me.TextBox76.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox76.Name = "TextBox76"
Me.TextBox76.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox76.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox76.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox76.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox76.Style.Color = System.Drawing.Color.Green
Me.TextBox76.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox76.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox76.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox76.Value = "=Fields.FJ12"
'
'TextBox139
'
Me.TextBox139.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox139.Name = "TextBox139"
Me.TextBox139.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox139.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox139.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox139.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox139.Style.Color = System.Drawing.Color.Green
Me.TextBox139.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox139.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox139.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox139.Value = "=Fields.FJ13"
'
'TextBox142
'
Me.TextBox142.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox142.Name = "TextBox142"
Me.TextBox142.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox142.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox142.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox142.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox142.Style.Color = System.Drawing.Color.Green
Me.TextBox142.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox142.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox142.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox142.Value = "=Fields.FJ14"
'
'TextBox145
'
Me.TextBox145.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox145.Name = "TextBox145"
Me.TextBox145.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox145.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox145.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox145.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox145.Style.Color = System.Drawing.Color.Green
Me.TextBox145.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox145.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox145.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox145.Value = "=Fields.FJ15"
'
'TextBox148
'
Me.TextBox148.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox148.Name = "TextBox148"
Me.TextBox148.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox148.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox148.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox148.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox148.Style.Color = System.Drawing.Color.Green
Me.TextBox148.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox148.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox148.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox148.Value = "=Fields.FJ16"
'
'TextBox151
'
Me.TextBox151.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox151.Name = "TextBox151"
Me.TextBox151.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox151.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox151.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox151.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox151.Style.Color = System.Drawing.Color.Green
Me.TextBox151.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox151.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox151.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox151.Value = "=Fields.FJ17"
'
'TextBox154
'
Me.TextBox154.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox154.Name = "TextBox154"
Me.TextBox154.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox154.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox154.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox154.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox154.Style.Color = System.Drawing.Color.Green
Me.TextBox154.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox154.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox154.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox154.Value = "=Fields.FJ18"
'
'TextBox157
'
Me.TextBox157.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox157.Name = "TextBox157"
Me.TextBox157.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox157.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox157.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox157.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox157.Style.Color = System.Drawing.Color.Green
Me.TextBox157.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox157.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox157.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox157.Value = "=Fields.FJ19"
'
'TextBox160
'
Me.TextBox160.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox160.Name = "TextBox160"
Me.TextBox160.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7600002884864807R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox160.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox160.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox160.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox160.Style.Color = System.Drawing.Color.Green
Me.TextBox160.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox160.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox160.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox160.Value = "=Fields.FJ20"
'
'TextBox163
'
Me.TextBox163.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox163.Name = "TextBox163"
Me.TextBox163.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox163.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox163.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox163.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox163.Style.Color = System.Drawing.Color.Green
Me.TextBox163.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox163.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox163.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox163.Value = "=Fields.FJ21"
'
'TextBox166
'
Me.TextBox166.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox166.Name = "TextBox166"
Me.TextBox166.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox166.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox166.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox166.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox166.Style.Color = System.Drawing.Color.Green
Me.TextBox166.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox166.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox166.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox166.Value = "=Fields.FJ22"
'
'TextBox79
'
Me.TextBox79.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox79.Name = "TextBox79"
Me.TextBox79.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox79.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox79.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox79.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox79.Style.Color = System.Drawing.Color.Maroon
Me.TextBox79.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox79.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox79.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox79.Value = "=Fields.FI12"
'
'TextBox140
'
Me.TextBox140.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox140.Name = "TextBox140"
Me.TextBox140.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox140.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox140.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox140.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox140.Style.Color = System.Drawing.Color.Maroon
Me.TextBox140.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox140.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox140.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox140.Value = "=Fields.FI13"
'
'TextBox143
'
Me.TextBox143.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox143.Name = "TextBox143"
Me.TextBox143.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox143.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox143.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox143.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox143.Style.Color = System.Drawing.Color.Maroon
Me.TextBox143.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox143.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox143.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox143.Value = "=Fields.FI14"
'
'TextBox146
'
Me.TextBox146.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox146.Name = "TextBox146"
Me.TextBox146.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox146.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox146.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox146.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox146.Style.Color = System.Drawing.Color.Maroon
Me.TextBox146.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox146.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox146.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox146.Value = "=Fields.FI15"
'
'TextBox149
'
Me.TextBox149.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox149.Name = "TextBox149"
Me.TextBox149.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox149.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox149.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox149.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox149.Style.Color = System.Drawing.Color.Maroon
Me.TextBox149.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox149.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox149.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox149.Value = "=Fields.FI16"
'
'TextBox152
'
Me.TextBox152.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox152.Name = "TextBox152"
Me.TextBox152.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox152.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox152.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox152.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox152.Style.Color = System.Drawing.Color.Maroon
Me.TextBox152.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox152.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox152.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox152.Value = "=Fields.FI17"
'
'TextBox155
'
Me.TextBox155.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox155.Name = "TextBox155"
Me.TextBox155.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox155.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox155.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox155.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox155.Style.Color = System.Drawing.Color.Maroon
Me.TextBox155.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox155.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox155.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox155.Value = "=Fields.FI18"
'
'TextBox158
'
Me.TextBox158.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox158.Name = "TextBox158"
Me.TextBox158.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox158.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox158.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox158.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox158.Style.Color = System.Drawing.Color.Maroon
Me.TextBox158.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox158.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox158.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox158.Value = "=Fields.FI19"
'
'TextBox161
'
Me.TextBox161.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox161.Name = "TextBox161"
Me.TextBox161.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7600002884864807R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox161.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox161.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox161.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox161.Style.Color = System.Drawing.Color.Maroon
Me.TextBox161.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox161.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox161.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox161.Value = "=Fields.FI20"
'
'TextBox164
'
Me.TextBox164.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox164.Name = "TextBox164"
Me.TextBox164.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox164.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox164.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox164.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox164.Style.Color = System.Drawing.Color.Maroon
Me.TextBox164.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox164.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox164.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox164.Value = "=Fields.FI21"
'
'TextBox167
'
Me.TextBox167.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox167.Name = "TextBox167"
Me.TextBox167.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox167.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox167.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox167.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox167.Style.Color = System.Drawing.Color.Maroon
Me.TextBox167.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox167.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox167.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox167.Value = "=Fields.FI22"
'
'TextBox82
'
Me.TextBox82.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox82.Name = "TextBox82"
Me.TextBox82.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox82.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox82.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox82.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox82.Style.Color = System.Drawing.Color.Black
Me.TextBox82.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox82.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox82.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox82.Value = "=Fields.FT12"
'
'TextBox141
'
Me.TextBox141.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox141.Name = "TextBox141"
Me.TextBox141.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox141.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox141.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox141.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox141.Style.Color = System.Drawing.Color.Black
Me.TextBox141.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox141.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox141.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox141.Value = "=Fields.FT13"
'
'TextBox144
'
Me.TextBox144.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox144.Name = "TextBox144"
Me.TextBox144.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox144.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox144.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox144.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox144.Style.Color = System.Drawing.Color.Black
Me.TextBox144.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox144.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox144.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox144.Value = "=Fields.FT14"
'
'TextBox147
'
Me.TextBox147.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox147.Name = "TextBox147"
Me.TextBox147.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox147.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox147.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox147.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox147.Style.Color = System.Drawing.Color.Black
Me.TextBox147.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox147.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox147.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox147.Value = "=Fields.FT15"
'
'TextBox150
'
Me.TextBox150.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox150.Name = "TextBox150"
Me.TextBox150.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox150.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox150.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox150.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox150.Style.Color = System.Drawing.Color.Black
Me.TextBox150.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox150.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox150.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox150.Value = "=Fields.FT16"
'
'TextBox153
'
Me.TextBox153.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox153.Name = "TextBox153"
Me.TextBox153.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox153.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox153.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox153.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox153.Style.Color = System.Drawing.Color.Black
Me.TextBox153.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox153.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox153.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox153.Value = "=Fields.FT17"
'
'TextBox156
'
Me.TextBox156.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox156.Name = "TextBox156"
Me.TextBox156.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox156.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox156.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox156.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox156.Style.Color = System.Drawing.Color.Black
Me.TextBox156.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox156.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox156.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox156.Value = "=Fields.FT18"
'
'TextBox159
'
Me.TextBox159.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox159.Name = "TextBox159"
Me.TextBox159.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7599995136260986R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox159.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox159.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox159.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox159.Style.Color = System.Drawing.Color.Black
Me.TextBox159.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox159.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox159.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox159.Value = "=Fields.FT19"
'
'TextBox162
'
Me.TextBox162.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox162.Name = "TextBox162"
Me.TextBox162.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox162.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox162.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox162.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox162.Style.Color = System.Drawing.Color.Black
Me.TextBox162.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox162.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox162.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox162.Value = "=Fields.FT20"
'
'TextBox165
'
Me.TextBox165.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox165.Name = "TextBox165"
Me.TextBox165.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.760001003742218R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox165.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox165.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox165.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox165.Style.Color = System.Drawing.Color.Black
Me.TextBox165.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox165.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox165.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox165.Value = "=Fields.FT21"
'
'TextBox168
'
Me.TextBox168.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox168.Name = "TextBox168"
Me.TextBox168.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(0.7600005865097046R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox168.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox168.Style.BorderStyle.Default = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox168.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox168.Style.Color = System.Drawing.Color.Black
Me.TextBox168.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox168.Style.TextAlign = Global.Telerik.Reporting.Drawing.HorizontalAlign.Center
Me.TextBox168.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox168.Value = "=Fields.FT22"
'
'TextBox137
'
Me.TextBox137.ConditionalFormatting.AddRange(New Global.Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
Me.TextBox137.Name = "TextBox137"
Me.TextBox137.Size = New Global.Telerik.Reporting.Drawing.SizeU(Global.Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Global.Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
Me.TextBox137.Style.BorderStyle.Bottom = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox137.Style.BorderStyle.Left = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox137.Style.BorderStyle.Right = Global.Telerik.Reporting.Drawing.BorderType.None
Me.TextBox137.Style.BorderStyle.Top = Global.Telerik.Reporting.Drawing.BorderType.Solid
Me.TextBox137.Style.Font.Size = Global.Telerik.Reporting.Drawing.Unit.Point(8.0R)
Me.TextBox137.Style.VerticalAlign = Global.Telerik.Reporting.Drawing.VerticalAlign.Middle
Me.TextBox137.Value = "=Fields.Turma"


    End Sub
End Class
