Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart9()
        Dim formattingRule1, formattingRule2, formattingRule3 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule4, formattingRule5, formattingRule6 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule7, formattingRule8, formattingRule9 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule10, formattingRule11, formattingRule12 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule13, formattingRule14, formattingRule15 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule16, formattingRule17, formattingRule18 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule19, formattingRule20, formattingRule21 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Idade"
        formattingRule1 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.StopIfTrue = True
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.txtRowDisc8.KeepTogether = False
        Me.txtRowDisc8.Name = "txtRowDisc8"
        Me.txtRowDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc8.Value = "=Fields.Disc8"
        formattingRule2 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.txtRowDisc9.KeepTogether = False
        Me.txtRowDisc9.Name = "txtRowDisc9"
        Me.txtRowDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc9.Value = "=Fields.Disc9"
        formattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.txtRowDisc10.KeepTogether = False
        Me.txtRowDisc10.Name = "txtRowDisc10"
        Me.txtRowDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc10.Value = "=Fields.Disc10"
        formattingRule4 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.txtRowDisc11.KeepTogether = False
        Me.txtRowDisc11.Name = "txtRowDisc11"
        Me.txtRowDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc11.Value = "=Fields.Disc11"
        formattingRule5 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.txtRowDisc12.KeepTogether = False
        Me.txtRowDisc12.Name = "txtRowDisc12"
        Me.txtRowDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc12.Value = "=Fields.Disc12"
        formattingRule6 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.txtRowDisc13.KeepTogether = False
        Me.txtRowDisc13.Name = "txtRowDisc13"
        Me.txtRowDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc13.Value = "=Fields.Disc13"
        formattingRule7 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox13.KeepTogether = False
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Fields.Situacao"
        formattingRule8 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.StopIfTrue = True
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox14.KeepTogether = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1844435930252075), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "=Fields.Num_Proc"
        formattingRule9 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox15.KeepTogether = False
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Num_Matric"
        formattingRule10 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.StopIfTrue = True
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox16.KeepTogether = False
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.182379245758057), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.Nome"
        formattingRule11 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.StopIfTrue = True
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox17.KeepTogether = False
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Repetente"
        formattingRule22 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.StopIfTrue = True
        formattingRule22.Style.Color = System.Drawing.Color.Navy
        formattingRule22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22})
        Me.txtRowDisc14.Name = "txtRowDisc14"
        Me.txtRowDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc14.Value = "=Fields.Disc14"
        formattingRule12 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.StopIfTrue = True
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.txtRowDisc15.Name = "txtRowDisc15"
        Me.txtRowDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc15.Value = "=Fields.Disc15"
        formattingRule13 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.StopIfTrue = True
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.txtRowDisc16.Name = "txtRowDisc16"
        Me.txtRowDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc16.Value = "=Fields.Disc16"
        formattingRule14 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.StopIfTrue = True
        formattingRule14.Style.Color = System.Drawing.Color.Navy
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.txtRowDisc17.Name = "txtRowDisc17"
        Me.txtRowDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc17.Value = "=Fields.Disc17"
        formattingRule15 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.StopIfTrue = True
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.txtRowDisc1.KeepTogether = False
        Me.txtRowDisc1.Name = "txtRowDisc1"
        Me.txtRowDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc1.TextWrap = True
        Me.txtRowDisc1.Value = "=Fields.Disc1"
        formattingRule16 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.StopIfTrue = True
        formattingRule16.Style.Color = System.Drawing.Color.Navy
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.txtRowDisc2.KeepTogether = False
        Me.txtRowDisc2.Name = "txtRowDisc2"
        Me.txtRowDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc2.Value = "=Fields.Disc2"
        formattingRule17 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.StopIfTrue = True
        formattingRule17.Style.Color = System.Drawing.Color.Navy
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.txtRowDisc3.KeepTogether = False
        Me.txtRowDisc3.Name = "txtRowDisc3"
        Me.txtRowDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc3.Value = "=Fields.Disc3"
        formattingRule18 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.StopIfTrue = True
        formattingRule18.Style.Color = System.Drawing.Color.Navy
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.txtRowDisc4.KeepTogether = False
        Me.txtRowDisc4.Name = "txtRowDisc4"
        Me.txtRowDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc4.Value = "=Fields.Disc4"
        formattingRule19 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.StopIfTrue = True
        formattingRule19.Style.Color = System.Drawing.Color.Navy
        formattingRule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.txtRowDisc5.KeepTogether = False
        Me.txtRowDisc5.Name = "txtRowDisc5"
        Me.txtRowDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc5.Value = "=Fields.Disc5"
        formattingRule20 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.StopIfTrue = True
        formattingRule20.Style.Color = System.Drawing.Color.Navy
        formattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.txtRowDisc6.KeepTogether = False
        Me.txtRowDisc6.Name = "txtRowDisc6"
        Me.txtRowDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc6.Value = "=Fields.Disc6"
        formattingRule21 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.StopIfTrue = True
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        formattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.txtRowDisc7.KeepTogether = False
        Me.txtRowDisc7.Name = "txtRowDisc7"
        Me.txtRowDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.txtRowDisc7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtRowDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txtRowDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc7.Value = "=Fields.Disc7"
        Me.TextBox107.Angle = 0.0R
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5), Telerik.Reporting.Drawing.Unit.Cm(3.06770920753479))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634))
        Me.TextBox107.Style.Color = System.Drawing.Color.Gray
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox107.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        Me.tblTotais1a17.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.21499252319336)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644981384277344)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.190001964569092)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684)))
        Me.tblTotais1a17.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839999198913574)))
        Me.tblTotais1a17.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.tblTotais1a17.Body.SetCellContent(0, 1, Me.TextBox78)
        Me.tblTotais1a17.Body.SetCellContent(0, 2, Me.TextBox79)
        Me.tblTotais1a17.Body.SetCellContent(0, 3, Me.TextBox80)
        Me.tblTotais1a17.Body.SetCellContent(0, 4, Me.TextBox81)
        Me.tblTotais1a17.Body.SetCellContent(0, 6, Me.TextBox82)
        Me.tblTotais1a17.Body.SetCellContent(0, 5, Me.TextBox83)
        Me.tblTotais1a17.Body.SetCellContent(0, 7, Me.TextBox87)
        Me.tblTotais1a17.Body.SetCellContent(0, 8, Me.TextBox88)
        Me.tblTotais1a17.Body.SetCellContent(0, 10, Me.TextBox89)
        Me.tblTotais1a17.Body.SetCellContent(0, 9, Me.TextBox94)
        Me.tblTotais1a17.Body.SetCellContent(0, 11, Me.TextBox117)
        Me.tblTotais1a17.Body.SetCellContent(0, 12, Me.TextBox119)
        Me.tblTotais1a17.Body.SetCellContent(0, 13, Me.TextBox121)
        Me.tblTotais1a17.Body.SetCellContent(0, 15, Me.TextBox123)
        Me.tblTotais1a17.Body.SetCellContent(0, 14, Me.TextBox127)
        Me.tblTotais1a17.Body.SetCellContent(0, 18, Me.TextBox129)
        Me.tblTotais1a17.Body.SetCellContent(0, 16, Me.TextBox131)
        Me.tblTotais1a17.Body.SetCellContent(0, 17, Me.TextBox155)
        Me.tblTotais1a17.Body.SetCellContent(0, 19, Me.TextBox157)
        Me.tblTotais1a17.Body.SetCellContent(0, 0, Me.TextBox180)
        Me.tblTotais1a17.Body.SetCellContent(0, 20, Me.TextBox139)
        Me.tblTotais1a17.Body.SetCellContent(0, 21, Me.TextBox141)
        Me.tblTotais1a17.Body.SetCellContent(0, 22, Me.TextBox143)
    End Sub
End Class
End Namespace
