Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart16()
            Dim convertedconditionformattingrule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            convertedconditionformattingrule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
                convertedconditionformattingrule2.Style.BackgroundColor = System.Drawing.Color.Silver
                convertedconditionformattingrule2.Style.Color = System.Drawing.Color.Navy
                convertedconditionformattingrule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
                convertedconditionformattingrule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
                convertedconditionformattingrule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Dim ReportItemBaseTextBox = DirectCast(Me.TextBox128,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox.Name = "TextBox128"
            Dim ReportItemTextBox = DirectCast(Me.TextBox128,Telerik.Reporting.ReportItem)
            ReportItemTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99989980459213257R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            ReportItemBaseTextBox.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox128.Value = "= Fields.NMatricula"
            Dim ReportItemBaseTextBox11 = DirectCast(Me.TextBox129,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox11.Name = "TextBox129"
            Dim ReportItemTextBox11 = DirectCast(Me.TextBox129,Telerik.Reporting.ReportItem)
            ReportItemTextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5220861434936523R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox11.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox11.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            ReportItemBaseTextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox129.Value = "= Fields.Nome"
            Dim ReportItemBaseTextBox12 = DirectCast(Me.TextBox130,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox12.Name = "TextBox130"
            Dim ReportItemTextBox12 = DirectCast(Me.TextBox130,Telerik.Reporting.ReportItem)
            ReportItemTextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox12.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox12.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox12.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox12.Style.Font.Name = "Arial"
            ReportItemBaseTextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox130.Value = "= Fields.FJ1"
            Dim ReportItemBaseTextBox13 = DirectCast(Me.TextBox131,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox13.Name = "TextBox131"
            Dim ReportItemTextBox13 = DirectCast(Me.TextBox131,Telerik.Reporting.ReportItem)
            ReportItemTextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox13.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox13.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox13.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox13.Style.Font.Name = "Arial"
            ReportItemBaseTextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox131.Value = "= Fields.FI1"
            Dim ReportItemBaseTextBox14 = DirectCast(Me.TextBox132,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox14.Name = "TextBox132"
            Dim ReportItemTextBox14 = DirectCast(Me.TextBox132,Telerik.Reporting.ReportItem)
            ReportItemTextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox14.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox14.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox14.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox14.Style.Font.Name = "Arial"
            ReportItemBaseTextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox132.Value = "= Fields.CF1"
            Dim ReportItemBaseTextBox15 = DirectCast(Me.TextBox133,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox15.Name = "TextBox133"
            Dim ReportItemTextBox15 = DirectCast(Me.TextBox133,Telerik.Reporting.ReportItem)
            ReportItemTextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.85875010490417481R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox15.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox15.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox133.Value = "= Fields.NProcesso"
            Dim ReportItemBaseTextBox16 = DirectCast(Me.TextBox134,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox16.Name = "TextBox134"
            Dim ReportItemTextBox16 = DirectCast(Me.TextBox134,Telerik.Reporting.ReportItem)
            ReportItemTextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox16.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox16.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox16.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.Value = "= Fields.Averbamentos"
            Dim ReportItemBaseTextBox17 = DirectCast(Me.TextBox135,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox17.Name = "TextBox135"
            Dim ReportItemTextBox17 = DirectCast(Me.TextBox135,Telerik.Reporting.ReportItem)
            ReportItemTextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox17.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox17.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox135.Value = "= Fields.Pat"
            Dim ReportItemBaseTextBox18 = DirectCast(Me.TextBox146,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox18.Name = "TextBox146"
            Dim ReportItemTextBox18 = DirectCast(Me.TextBox146,Telerik.Reporting.ReportItem)
            ReportItemTextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox18.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox18.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox18.Style.Font.Name = "Arial"
            ReportItemBaseTextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox146.Value = "= Fields.AV7"
            Dim ReportItemBaseTextBox19 = DirectCast(Me.TextBox147,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox19.Name = "TextBox147"
            Dim ReportItemTextBox19 = DirectCast(Me.TextBox147,Telerik.Reporting.ReportItem)
            ReportItemTextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox19.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox19.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox19.Style.Font.Name = "Arial"
            ReportItemBaseTextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox147.Value = "= Fields.CI7"
            Dim ReportItemBaseTextBox20 = DirectCast(Me.TextBox148,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox20.Name = "TextBox148"
            Dim ReportItemTextBox20 = DirectCast(Me.TextBox148,Telerik.Reporting.ReportItem)
            ReportItemTextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox20.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox20.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox20.Style.Font.Name = "Arial"
            ReportItemBaseTextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox148.Value = "= Fields.CF7"
            Dim ReportItemBaseTextBox21 = DirectCast(Me.TextBox149,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox21.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox21.Name = "TextBox149"
            Dim ReportItemTextBox21 = DirectCast(Me.TextBox149,Telerik.Reporting.ReportItem)
            ReportItemTextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox21.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox21.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox21.Style.Font.Name = "Arial"
            ReportItemBaseTextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.Value = "= Fields.FI7"
            Dim ReportItemBaseTextBox22 = DirectCast(Me.TextBox150,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox22.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox22.Name = "TextBox150"
            Dim ReportItemTextBox22 = DirectCast(Me.TextBox150,Telerik.Reporting.ReportItem)
            ReportItemTextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox22.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox22.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox22.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox22.Style.Font.Name = "Arial"
            ReportItemBaseTextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.Value = "= Fields.FJ7"
            Dim ReportItemBaseTextBox23 = DirectCast(Me.TextBox151,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox23.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox23.Name = "TextBox151"
            Dim ReportItemTextBox23 = DirectCast(Me.TextBox151,Telerik.Reporting.ReportItem)
            ReportItemTextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox23.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox23.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox23.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox23.Style.Font.Name = "Arial"
            ReportItemBaseTextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox151.Value = "= Fields.AV6"
            Dim ReportItemBaseTextBox24 = DirectCast(Me.TextBox152,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox24.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox24.Name = "TextBox152"
            Dim ReportItemTextBox24 = DirectCast(Me.TextBox152,Telerik.Reporting.ReportItem)
            ReportItemTextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox24.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox24.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox24.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox24.Style.Font.Name = "Arial"
            ReportItemBaseTextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.Value = "= Fields.CI6"
            Dim ReportItemBaseTextBox25 = DirectCast(Me.TextBox153,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox25.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox25.Name = "TextBox153"
            Dim ReportItemTextBox25 = DirectCast(Me.TextBox153,Telerik.Reporting.ReportItem)
            ReportItemTextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox25.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox25.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox25.Style.Font.Name = "Arial"
            ReportItemBaseTextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox153.Value = "= Fields.CF6"
            Dim ReportItemBaseTextBox26 = DirectCast(Me.TextBox154,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox26.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox26.Name = "TextBox154"
            Dim ReportItemTextBox26 = DirectCast(Me.TextBox154,Telerik.Reporting.ReportItem)
            ReportItemTextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox26.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox26.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox26.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox26.Style.Font.Name = "Arial"
            ReportItemBaseTextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox154.Value = "= Fields.FI6"
            Dim ReportItemBaseTextBox27 = DirectCast(Me.TextBox155,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox27.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox27.Name = "TextBox155"
            Dim ReportItemTextBox27 = DirectCast(Me.TextBox155,Telerik.Reporting.ReportItem)
            ReportItemTextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox27.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox27.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox27.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox27.Style.Font.Name = "Arial"
            ReportItemBaseTextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox155.Value = "= Fields.FJ6"
            Dim ReportItemBaseTextBox28 = DirectCast(Me.TextBox156,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox28.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox28.Name = "TextBox156"
            Dim ReportItemTextBox28 = DirectCast(Me.TextBox156,Telerik.Reporting.ReportItem)
            ReportItemTextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox28.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox28.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox28.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox28.Style.Font.Name = "Arial"
            ReportItemBaseTextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox156.Value = "= Fields.CI1"
            Dim ReportItemBaseTextBox29 = DirectCast(Me.TextBox157,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox29.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox29.Name = "TextBox157"
            Dim ReportItemTextBox29 = DirectCast(Me.TextBox157,Telerik.Reporting.ReportItem)
            ReportItemTextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox29.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox29.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox29.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox29.Style.Font.Name = "Arial"
            ReportItemBaseTextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox157.Value = "= Fields.AV1"
            Dim ReportItemBaseTextBox30 = DirectCast(Me.TextBox158,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox30.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox30.Name = "TextBox158"
            Dim ReportItemTextBox30 = DirectCast(Me.TextBox158,Telerik.Reporting.ReportItem)
            ReportItemTextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox30.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox30.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox30.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox30.Style.Font.Name = "Arial"
            ReportItemBaseTextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox158.Value = "= Fields.FJ2"
            Dim ReportItemBaseTextBox31 = DirectCast(Me.TextBox159,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox31.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox31.Name = "TextBox159"
            Dim ReportItemTextBox31 = DirectCast(Me.TextBox159,Telerik.Reporting.ReportItem)
            ReportItemTextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox31.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox31.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox31.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox31.Style.Font.Name = "Arial"
            ReportItemBaseTextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox159.Value = "= Fields.FI2"
            Dim ReportItemBaseTextBox32 = DirectCast(Me.TextBox160,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox32.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox32.Name = "TextBox160"
            Dim ReportItemTextBox32 = DirectCast(Me.TextBox160,Telerik.Reporting.ReportItem)
            ReportItemTextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox32.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox32.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox32.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox32.Style.Font.Name = "Arial"
            ReportItemBaseTextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox160.Value = "= Fields.CF2"
            Dim ReportItemBaseTextBox33 = DirectCast(Me.TextBox161,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox33.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox33.Name = "TextBox161"
            Dim ReportItemTextBox33 = DirectCast(Me.TextBox161,Telerik.Reporting.ReportItem)
            ReportItemTextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox33.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox33.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox33.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox33.Style.Font.Name = "Arial"
            ReportItemBaseTextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox161.Value = "= Fields.CI2"
            Dim ReportItemBaseTextBox34 = DirectCast(Me.TextBox162,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox34.Name = "TextBox162"
            Dim ReportItemTextBox34 = DirectCast(Me.TextBox162,Telerik.Reporting.ReportItem)
            ReportItemTextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999985098838806R))
            ReportItemBaseTextBox34.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox34.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox34.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox34.Style.Font.Name = "Arial"
            ReportItemBaseTextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox162.Value = "= Fields.AV2"
            Dim ReportItemBaseTextBox35 = DirectCast(Me.TextBox163,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox35.Name = "TextBox163"
            Dim ReportItemTextBox35 = DirectCast(Me.TextBox163,Telerik.Reporting.ReportItem)
            ReportItemTextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox35.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox35.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox35.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox35.Style.Font.Name = "Arial"
            ReportItemBaseTextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox163.Value = "= Fields.FJ3"
            Dim ReportItemBaseTextBox36 = DirectCast(Me.TextBox164,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox36.Name = "TextBox164"
            Dim ReportItemTextBox36 = DirectCast(Me.TextBox164,Telerik.Reporting.ReportItem)
            ReportItemTextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox36.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox36.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox36.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox36.Style.Font.Name = "Arial"
            ReportItemBaseTextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox164.Value = "= Fields.FI3"
            Dim ReportItemBaseTextBox37 = DirectCast(Me.TextBox165,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox37.Name = "TextBox165"
            Dim ReportItemTextBox37 = DirectCast(Me.TextBox165,Telerik.Reporting.ReportItem)
            ReportItemTextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox37.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox37.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox37.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox37.Style.Font.Name = "Arial"
            ReportItemBaseTextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox165.Value = "= Fields.CF3"
            Dim ReportItemBaseTextBox38 = DirectCast(Me.TextBox166,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox38.Name = "TextBox166"
            Dim ReportItemTextBox38 = DirectCast(Me.TextBox166,Telerik.Reporting.ReportItem)
            ReportItemTextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox38.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox38.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox38.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox38.Style.Font.Name = "Arial"
            ReportItemBaseTextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox166.Value = "= Fields.CI3"
            Dim ReportItemBaseTextBox39 = DirectCast(Me.TextBox167,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox39.Name = "TextBox167"
            Dim ReportItemTextBox39 = DirectCast(Me.TextBox167,Telerik.Reporting.ReportItem)
            ReportItemTextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox39.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox39.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox39.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox39.Style.Font.Name = "Arial"
            ReportItemBaseTextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox167.Value = "= Fields.AV3"
            Dim ReportItemBaseTextBox40 = DirectCast(Me.TextBox168,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox40.Name = "TextBox168"
            Dim ReportItemTextBox40 = DirectCast(Me.TextBox168,Telerik.Reporting.ReportItem)
            ReportItemTextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox40.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox40.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox40.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox40.Style.Font.Name = "Arial"
            ReportItemBaseTextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox168.Value = "= Fields.FJ4"
            Dim ReportItemBaseTextBox41 = DirectCast(Me.TextBox169,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox41.Name = "TextBox169"
            Dim ReportItemTextBox41 = DirectCast(Me.TextBox169,Telerik.Reporting.ReportItem)
            ReportItemTextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox41.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox41.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox41.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox41.Style.Font.Name = "Arial"
            ReportItemBaseTextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox169.Value = "= Fields.FI4"
            Dim ReportItemBaseTextBox42 = DirectCast(Me.TextBox170,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox42.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox42.Name = "TextBox170"
            Dim ReportItemTextBox42 = DirectCast(Me.TextBox170,Telerik.Reporting.ReportItem)
            ReportItemTextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox42.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox42.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox42.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox42.Style.Font.Name = "Arial"
            ReportItemBaseTextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox170.Value = "= Fields.CF4"
            Dim ReportItemBaseTextBox43 = DirectCast(Me.TextBox171,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox43.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox43.Name = "TextBox171"
            Dim ReportItemTextBox43 = DirectCast(Me.TextBox171,Telerik.Reporting.ReportItem)
            ReportItemTextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox43.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox43.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox43.Style.Font.Name = "Arial"
            ReportItemBaseTextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.Value = "= Fields.CI4"
            Dim ReportItemBaseTextBox44 = DirectCast(Me.TextBox172,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox44.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox44.Name = "TextBox172"
            Dim ReportItemTextBox44 = DirectCast(Me.TextBox172,Telerik.Reporting.ReportItem)
            ReportItemTextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox44.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox44.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox44.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox44.Style.Font.Name = "Arial"
            ReportItemBaseTextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox172.Value = "= Fields.AV4"
            Dim ReportItemBaseTextBox45 = DirectCast(Me.TextBox173,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox45.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox45.Name = "TextBox173"
            Dim ReportItemTextBox45 = DirectCast(Me.TextBox173,Telerik.Reporting.ReportItem)
            ReportItemTextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox45.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox45.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox45.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox45.Style.Font.Name = "Arial"
            ReportItemBaseTextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox173.Value = "= Fields.FJ5"
            Dim ReportItemBaseTextBox46 = DirectCast(Me.TextBox174,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox46.Name = "TextBox174"
            Dim ReportItemTextBox46 = DirectCast(Me.TextBox174,Telerik.Reporting.ReportItem)
            ReportItemTextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox46.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox46.Style.Font.Name = "Arial"
            ReportItemBaseTextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox174.Value = "= Fields.FI5"
            Dim ReportItemBaseTextBox47 = DirectCast(Me.TextBox175,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox47.Name = "TextBox175"
            Dim ReportItemTextBox47 = DirectCast(Me.TextBox175,Telerik.Reporting.ReportItem)
            ReportItemTextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox47.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox47.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox47.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox47.Style.Font.Name = "Arial"
            ReportItemBaseTextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox175.Value = "= Fields.CF5"
            Dim ReportItemBaseTextBox48 = DirectCast(Me.TextBox176,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox48.Name = "TextBox176"
            Dim ReportItemTextBox48 = DirectCast(Me.TextBox176,Telerik.Reporting.ReportItem)
            ReportItemTextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox48.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox48.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox48.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox48.Style.Font.Name = "Arial"
            ReportItemBaseTextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox176.Value = "= Fields.CI5"
            Dim ReportItemBaseTextBox49 = DirectCast(Me.TextBox177,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox49.Name = "TextBox177"
            Dim ReportItemTextBox49 = DirectCast(Me.TextBox177,Telerik.Reporting.ReportItem)
            ReportItemTextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
            ReportItemBaseTextBox49.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox49.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox49.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox49.Style.Font.Name = "Arial"
            ReportItemBaseTextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox177.Value = "= Fields.AV5"
            Dim ReportItemBaseTextBox50 = DirectCast(Me.TextBox114,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox50.Name = "TextBox114"
            Dim ReportItemTextBox50 = DirectCast(Me.TextBox114,Telerik.Reporting.ReportItem)
            ReportItemTextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox50.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox50.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox50.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox50.Style.Font.Name = "Arial"
            ReportItemBaseTextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.Value = "= Fields.Al1"
            Dim ReportItemBaseTextBox51 = DirectCast(Me.TextBox113,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox51.Name = "TextBox113"
            Dim ReportItemTextBox51 = DirectCast(Me.TextBox113,Telerik.Reporting.ReportItem)
            ReportItemTextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox51.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox51.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox51.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox51.Style.Font.Name = "Arial"
            ReportItemBaseTextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.Value = "= Fields.Al2"
            Dim ReportItemBaseTextBox52 = DirectCast(Me.TextBox111,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox52.Name = "TextBox111"
            Dim ReportItemTextBox52 = DirectCast(Me.TextBox111,Telerik.Reporting.ReportItem)
            ReportItemTextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox52.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox52.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox52.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox52.Style.Font.Name = "Arial"
            ReportItemBaseTextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.Value = "= Fields.Al3"
            Dim ReportItemBaseTextBox53 = DirectCast(Me.TextBox112,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox53.Name = "TextBox112"
            Dim ReportItemTextBox53 = DirectCast(Me.TextBox112,Telerik.Reporting.ReportItem)
            ReportItemTextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox53.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox53.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox53.Style.Font.Name = "Arial"
            ReportItemBaseTextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox112.Value = "= Fields.Al4"
            Dim ReportItemBaseTextBox54 = DirectCast(Me.TextBox82,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox54.Name = "TextBox82"
            Dim ReportItemTextBox54 = DirectCast(Me.TextBox82,Telerik.Reporting.ReportItem)
            ReportItemTextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox54.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox54.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox54.Style.Font.Name = "Arial"
            ReportItemBaseTextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox82.Value = "= Fields.Al5"
            Dim ReportItemBaseTextBox55 = DirectCast(Me.TextBox81,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
            ReportItemBaseTextBox55.Name = "TextBox81"
            Dim ReportItemTextBox55 = DirectCast(Me.TextBox81,Telerik.Reporting.ReportItem)
            ReportItemTextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.39999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            ReportItemBaseTextBox55.Style.BackgroundColor = System.Drawing.Color.Transparent
            ReportItemBaseTextBox55.Style.BorderColor.Default = System.Drawing.Color.LightGray
            ReportItemBaseTextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            ReportItemBaseTextBox55.Style.Color = System.Drawing.Color.Black
            ReportItemBaseTextBox55.Style.Font.Name = "Arial"
            ReportItemBaseTextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            ReportItemBaseTextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            ReportItemBaseTextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox81.Value = "= Fields.Al6"
            Dim ReportItemBaseTextBox56 = DirectCast(Me.TextBox80,Telerik.Reporting.ReportItemBase)
            ReportItemBaseTextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule(){ convertedconditionformattingrule2})
        End Sub
End Class
End Namespace
