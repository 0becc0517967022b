Namespace Relatorios.Alunos
Partial Class EB086
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
    
    Private Sub InitializeComponentPart3()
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
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Bold = False
        Me.TextBox68.Style.Font.Name = "Tahoma"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "= Fields.T2"
        '
        'formattingRule3
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox69.Format = "{0:N2}"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Black
        Me.TextBox69.Style.Font.Bold = False
        Me.TextBox69.Style.Font.Name = "Tahoma"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "= Fields.H2"
        '
        'formattingRule4
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox64.Format = "{0:N1}"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Bold = False
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.StyleName = ""
        Me.TextBox64.Value = "= Fields.T3"
        '
        'formattingRule5
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox65.Format = "{0:N2}"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox65.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Font.Name = "Tahoma"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.StyleName = ""
        Me.TextBox65.Value = "= Fields.H3"
        '
        'formattingRule6
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox67.Format = "{0:N1}"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Bold = False
        Me.TextBox67.Style.Font.Name = "Tahoma"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "= Fields.T4"
        '
        'formattingRule7
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox66.Format = "{0:N2}"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Black
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Name = "Tahoma"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.StyleName = ""
        Me.TextBox66.Value = "= Fields.H4"
        '
        'formattingRule8
        '
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox56.Format = "{0:N1}"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Name = "Tahoma"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.StyleName = ""
        Me.TextBox56.Value = "= Fields.T5"
        '
        'formattingRule9
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001033!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Name = "Tahoma"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "= Fields.H5"
        '
        'formattingRule10
        '
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox59.Format = "{0:N1}"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "= Fields.T6"
        '
        'formattingRule11
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.Color = System.Drawing.Color.Navy
        formattingRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox58.Format = "{0:N2}"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001033!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "= Fields.H6"
        '
        'formattingRule12
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox63.Format = "{0:N1}"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Bold = False
        Me.TextBox63.Style.Font.Name = "Tahoma"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "= Fields.T7"
        '
        'formattingRule13
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox62.Format = "{0:N2}"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9001033!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Bold = False
        Me.TextBox62.Style.Font.Name = "Tahoma"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "= Fields.H7"
        '
        'formattingRule14
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.Style.Color = System.Drawing.Color.Navy
        formattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox60.Format = "{0:N1}"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Name = "Tahoma"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "= Fields.T8"
        '
        'formattingRule15
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.Color = System.Drawing.Color.Navy
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox61.Format = "{0:N2}"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Bold = False
        Me.TextBox61.Style.Font.Name = "Tahoma"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "= Fields.H8"
        '
        'formattingRule16
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.Style.Color = System.Drawing.Color.Navy
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox55.Format = "{0:N1}"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500001!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox55.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Name = "Tahoma"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "= Fields.T9"
        '
        'formattingRule17
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.Color = System.Drawing.Color.Navy
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox54.Format = "{0:N2}"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = "= Fields.H9"
        '
        'formattingRule18
        '
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.Style.Color = System.Drawing.Color.Navy
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox52.Format = "{0:N1}"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Bold = False
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "= Fields.T10"
        '
        'formattingRule19
        '
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.Color = System.Drawing.Color.Navy
        formattingRule19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox53.Format = "{0:N2}"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Style.Color = System.Drawing.Color.Black
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Name = "Tahoma"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "= Fields.H10"
        '
        'formattingRule20
        '
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.Color = System.Drawing.Color.Navy
        formattingRule20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox48.Format = "{0:N1}"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499998!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = False
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "= Fields.T11"
        '
        'formattingRule21
        '
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.Color = System.Drawing.Color.Navy
        formattingRule21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        formattingRule21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox49.Format = "{0:N2}"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.900102317!), Telerik.Reporting.Drawing.Unit.Cm(CType(0.55562526! _
                            , Single)))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.75!)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    End Sub
    
    #End Region
End Class
End Namespace
