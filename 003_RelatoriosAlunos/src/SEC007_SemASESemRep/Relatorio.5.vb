Namespace Relatorios.Alunos.SEC007_SemASESemRep
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()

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
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox11
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox11.KeepTogether = False
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719214916229248R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Idade"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox12.KeepTogether = False
        Me.TextBox12.Multiline = False
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=Fields.Disc8"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox15.KeepTogether = False
        Me.TextBox15.Multiline = False
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "=Fields.Disc9"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox16.KeepTogether = False
        Me.TextBox16.Multiline = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=Fields.Disc10"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox17.KeepTogether = False
        Me.TextBox17.Multiline = False
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=Fields.Disc11"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox18.KeepTogether = False
        Me.TextBox18.Multiline = False
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "=Fields.Disc12"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox19.KeepTogether = False
        Me.TextBox19.Multiline = False
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "=Fields.Disc13"
        '
        'TextBox21
        '
        Me.TextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox21.KeepTogether = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1844435930252075R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=Fields.Num_Proc"
        '
        'TextBox22
        '
        Me.TextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox22.KeepTogether = False
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox22.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Num_Matric"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox23.KeepTogether = False
        Me.TextBox23.Multiline = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.140304565429688R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.Nome"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = False
        Me.TextBox25.Multiline = False
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "=Fields.Disc14"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = False
        Me.TextBox26.Multiline = False
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "=Fields.Disc15"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2, formattingRule3})
        Me.TextBox29.KeepTogether = False
        Me.TextBox29.Multiline = False
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.StyleName = ""
        Me.TextBox29.Value = "=Fields.Disc1"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4, formattingRule5})
        Me.TextBox30.KeepTogether = False
        Me.TextBox30.Multiline = False
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "=Fields.Disc2"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = False
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6, formattingRule7})
        Me.TextBox31.KeepTogether = False
        Me.TextBox31.Multiline = False
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "=Fields.Disc3"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = False
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.StopIfTrue = True
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8, formattingRule9})
        Me.TextBox32.KeepTogether = False
        Me.TextBox32.Multiline = False
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "=Fields.Disc4"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.StopIfTrue = True
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.StopIfTrue = True
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10, formattingRule11})
        Me.TextBox33.KeepTogether = False
        Me.TextBox33.Multiline = False
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.StyleName = ""
        Me.TextBox33.Value = "=Fields.Disc5"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.StopIfTrue = True
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.StopIfTrue = True
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12, formattingRule13})
        Me.TextBox34.KeepTogether = False
        Me.TextBox34.Multiline = False
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "=Fields.Disc6"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.StopIfTrue = True
        formattingRule14.Style.Color = System.Drawing.Color.Navy
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.StopIfTrue = True
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14, formattingRule15})
        Me.TextBox35.KeepTogether = False
        Me.TextBox35.Multiline = False
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "=Fields.Disc7"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(78.48878479003906R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.190003871917725R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.00000524520874R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839996337890625R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox78)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox79)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox80)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox81)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox82)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox83)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox87)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox88)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox89)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox94)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox117)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox119)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox121)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox123)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox127)
        Me.Table4.Body.SetCellContent(0, 16, Me.TextBox131)
        Me.Table4.Body.SetCellContent(0, 17, Me.TextBox155)
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox180)
        Me.Table4.Body.SetCellContent(0, 18, Me.TextBox143)
        tableGroup17.Name = "Group17"
        tableGroup17.ReportItem = Me.TextBox179
        tableGroup18.ReportItem = Me.TextBox95
        tableGroup19.ReportItem = Me.txtMediaIdades
        tableGroup20.ReportItem = Me.TextBox108
        tableGroup21.Name = "Group1"
        tableGroup21.ReportItem = Me.TextBox109
        tableGroup22.Name = "Group3"
        tableGroup22.ReportItem = Me.TextBox110
        tableGroup23.Name = "Group2"
        tableGroup23.ReportItem = Me.TextBox111
        tableGroup24.Name = "Group4"
        tableGroup24.ReportItem = Me.TextBox112
        tableGroup25.Name = "Group5"
        tableGroup25.ReportItem = Me.TextBox113
        tableGroup26.Name = "Group7"
        tableGroup26.ReportItem = Me.TextBox114
        tableGroup27.Name = "Group6"
        tableGroup27.ReportItem = Me.TextBox115
        tableGroup28.Name = "Group8"
        tableGroup28.ReportItem = Me.TextBox116
        tableGroup29.Name = "Group9"
        tableGroup29.ReportItem = Me.TextBox118
        tableGroup30.Name = "Group10"
        tableGroup30.ReportItem = Me.TextBox120
        tableGroup31.Name = "Group12"
        tableGroup31.ReportItem = Me.TextBox27
        tableGroup32.Name = "Group11"
        tableGroup32.ReportItem = Me.TextBox122
        tableGroup33.Name = "Group14"
        tableGroup33.ReportItem = Me.TextBox130
        tableGroup34.Name = "Group15"
        tableGroup34.ReportItem = Me.TextBox62
        tableGroup35.Name = "Group20"
        tableGroup35.ReportItem = Me.TextBox142
        Me.Table4.ColumnGroups.Add(tableGroup17)
        Me.Table4.ColumnGroups.Add(tableGroup18)
        Me.Table4.ColumnGroups.Add(tableGroup19)
        Me.Table4.ColumnGroups.Add(tableGroup20)
        Me.Table4.ColumnGroups.Add(tableGroup21)
        Me.Table4.ColumnGroups.Add(tableGroup22)
        Me.Table4.ColumnGroups.Add(tableGroup23)
        Me.Table4.ColumnGroups.Add(tableGroup24)
        Me.Table4.ColumnGroups.Add(tableGroup25)
        Me.Table4.ColumnGroups.Add(tableGroup26)
        Me.Table4.ColumnGroups.Add(tableGroup27)
        Me.Table4.ColumnGroups.Add(tableGroup28)
        Me.Table4.ColumnGroups.Add(tableGroup29)
        Me.Table4.ColumnGroups.Add(tableGroup30)
        Me.Table4.ColumnGroups.Add(tableGroup31)
        Me.Table4.ColumnGroups.Add(tableGroup32)
        Me.Table4.ColumnGroups.Add(tableGroup33)
        Me.Table4.ColumnGroups.Add(tableGroup34)
        Me.Table4.ColumnGroups.Add(tableGroup35)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox94, Me.TextBox117, Me.TextBox119, Me.TextBox121, Me.TextBox123, Me.TextBox127, Me.TextBox131, Me.TextBox155, Me.TextBox180, Me.TextBox143, Me.TextBox179, Me.TextBox95, Me.txtMediaIdades, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox27, Me.TextBox122, Me.TextBox130, Me.TextBox62, Me.TextBox142})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3677074909210205R))
        Me.Table4.Name = "Table4"

    End Sub

End Class
End Namespace
