Partial Class P110
    Inherits Telerik.Reporting.Report
    
    '''<summary>
    '''Required method for telerik Reporting designer support - 
    '''do not modify the following code.
    '''</summary>
    Private Sub InitializeComponentPart5()
        Dim FormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.099999427795411R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "=Fields.Faltas4"
        FormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule37.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox157.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule37})
        Me.TextBox157.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.StyleName = ""
        Me.TextBox157.Value = "=Fields.Obs4"
        FormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule38.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox158.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule38})
        Me.TextBox158.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.StyleName = ""
        Me.TextBox158.Value = "=Fields.CF5"
        FormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule39.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox159.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule39})
        Me.TextBox159.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.StyleName = ""
        Me.TextBox159.Value = "=Fields.Faltas5"
        FormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule40.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox160.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule40})
        Me.TextBox160.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.StyleName = ""
        Me.TextBox160.Value = "=Fields.Obs5"
        FormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule41.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox161.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule41})
        Me.TextBox161.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.StyleName = ""
        Me.TextBox161.Value = "=Fields.CF6"
        FormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule42.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox162.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule42})
        Me.TextBox162.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.StyleName = ""
        Me.TextBox162.Value = "=Fields.Faltas6"
        FormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule43.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox163.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule43})
        Me.TextBox163.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "=Fields.Obs6"
        FormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule44.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule44})
        Me.TextBox34.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "=Fields.CF7"
        FormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule45.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox165.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule45})
        Me.TextBox165.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.StyleName = ""
        Me.TextBox165.Value = "=Fields.Faltas7"
        FormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule46.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox166.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule46})
        Me.TextBox166.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.StyleName = ""
        Me.TextBox166.Value = "=Fields.Obs7"
        FormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule47.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox167.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule47})
        Me.TextBox167.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.StyleName = ""
        Me.TextBox167.Value = "=Fields.CF8"
        FormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule48.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox168.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule48})
        Me.TextBox168.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.StyleName = ""
        Me.TextBox168.Value = "=Fields.Faltas8"
        FormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule49.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule49})
        Me.TextBox169.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.StyleName = ""
        Me.TextBox169.Value = "=Fields.Obs8"
        FormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule50.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox170.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule50})
        Me.TextBox170.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.StyleName = ""
        Me.TextBox170.Value = "=Fields.CF9"
        FormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule51.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule51})
        Me.TextBox171.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.StyleName = ""
        Me.TextBox171.Value = "=Fields.Faltas9"
        FormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule52.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox172.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule52})
        Me.TextBox172.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.StyleName = ""
        Me.TextBox172.Value = "=Fields.Obs9"
        FormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule53.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule53})
        Me.TextBox173.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.StyleName = ""
        Me.TextBox173.Value = "=Fields.CF10"
        FormattingRule54.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule54.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule54})
        Me.TextBox174.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.StyleName = ""
        Me.TextBox174.Value = "=Fields.Faltas10"
        FormattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule55.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule55})
        Me.TextBox175.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.StyleName = ""
        Me.TextBox175.Value = "=Fields.Obs10"
        FormattingRule56.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule56.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox176.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule56})
        Me.TextBox176.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.StyleName = ""
        Me.TextBox176.Value = "=Fields.CF11"
        FormattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule57.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule57})
        Me.TextBox177.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "=Fields.Faltas11"
        FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule58.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule58})
        Me.TextBox178.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.StyleName = ""
        Me.TextBox178.Value = "=Fields.Obs11"
        FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule59.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox179.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59})
        Me.TextBox179.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "=Fields.CF12"
        FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule60.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule60})
        Me.TextBox180.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "=Fields.Faltas12"
        FormattingRule61.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule61.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule61})
        Me.TextBox181.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Inch(0.19685043394565582R))
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.StyleName = ""
        Me.TextBox181.Value = "=Fields.Obs12"
    End Sub
End Class
