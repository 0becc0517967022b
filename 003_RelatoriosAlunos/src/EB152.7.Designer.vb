Namespace Relatorios.Alunos
Partial Class EB152
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart7()
        Dim ObjetoTextBoxVisivel4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxVisivel20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim ObjetoTextBoxInvisivelGrade20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        ObjetoTextBoxVisivel4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel4.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade4.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota43 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade4.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel4, ObjetoTextBoxInvisivelGrade4})
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.39999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496130466461182R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.Data.Campo43"
        Me.TextBox170.CanGrow = False
        ObjetoTextBoxVisivel5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel5.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade5.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota35 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade5.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel5, ObjetoTextBoxInvisivelGrade5})
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.350200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.Color = System.Drawing.Color.Black
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Fields.Data.Campo35"
        Me.TextBox171.CanGrow = False
        ObjetoTextBoxVisivel6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel6.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota34 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade6.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel6, ObjetoTextBoxInvisivelGrade6})
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.60000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Fields.Data.Campo34"
        Me.TextBox172.CanGrow = False
        ObjetoTextBoxVisivel7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel7.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade7.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota36 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade7.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel7, ObjetoTextBoxInvisivelGrade7})
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.10519790649414R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7447997331619263R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.Color = System.Drawing.Color.Black
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Fields.Data.Campo36"
        Me.TextBox173.CanGrow = False
        ObjetoTextBoxVisivel8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel8.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota37 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade8.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel8, ObjetoTextBoxInvisivelGrade8})
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.8546028137207R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74520343542099R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.Color = System.Drawing.Color.Black
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Fields.Data.Campo37"
        Me.TextBox174.CanGrow = False
        ObjetoTextBoxVisivel9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel9.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota19 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade9.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel9, ObjetoTextBoxInvisivelGrade9})
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.350200653076172R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496005296707153R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.Color = System.Drawing.Color.Black
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= Fields.Data.Campo19"
        Me.TextBox175.CanGrow = False
        ObjetoTextBoxVisivel10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel10.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade10.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota20 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade10.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel10, ObjetoTextBoxInvisivelGrade10})
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.10000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7541816830635071R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= Fields.Data.Campo20"
        Me.TextBox176.CanGrow = False
        ObjetoTextBoxVisivel11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel11.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade11.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota10 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade11.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel11, ObjetoTextBoxInvisivelGrade11})
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.404410362243652R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7788537740707397R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox176.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.Color = System.Drawing.Color.Black
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= Fields.Data.Campo10"
        Me.TextBox177.CanGrow = False
        ObjetoTextBoxVisivel12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel12.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade12.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota11 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade12.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel12, ObjetoTextBoxInvisivelGrade12})
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.200399398803711R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496013641357422R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.Data.Campo11"
        Me.TextBox178.CanGrow = False
        ObjetoTextBoxVisivel13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel13.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade13.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota13 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade13.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel13, ObjetoTextBoxInvisivelGrade13})
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.70000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997974157333374R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.Color = System.Drawing.Color.Black
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Fields.Data.Campo13"
        Me.TextBox179.CanGrow = False
        ObjetoTextBoxVisivel14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel14.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade14.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota12 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade14.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel14, ObjetoTextBoxInvisivelGrade14})
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.950201988220215R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495996952056885R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.Color = System.Drawing.Color.Black
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Fields.Data.Campo12"
        Me.TextBox180.CanGrow = False
        ObjetoTextBoxVisivel15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel15.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade15.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota16 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade15.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel15, ObjetoTextBoxInvisivelGrade15})
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499991059303284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.Color = System.Drawing.Color.Black
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "= Fields.Data.Campo16"
        Me.TextBox181.CanGrow = False
        ObjetoTextBoxVisivel16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel16.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade16.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota17 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade16.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel16, ObjetoTextBoxInvisivelGrade16})
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.75019645690918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000979423523R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "= Fields.Data.Campo17"
        Me.TextBox182.CanGrow = False
        ObjetoTextBoxVisivel17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel17.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade17.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota15 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade17.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel17, ObjetoTextBoxInvisivelGrade17})
        Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.249799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500023245811462R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.Color = System.Drawing.Color.Black
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "= Fields.Data.Campo15"
        Me.TextBox183.CanGrow = False
        ObjetoTextBoxVisivel18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel18.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade18.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota14 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade18.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel18, ObjetoTextBoxInvisivelGrade18})
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495986223220825R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.Color = System.Drawing.Color.Black
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "= Fields.Data.Campo14"
        Me.TextBox184.CanGrow = False
        ObjetoTextBoxVisivel19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel19.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade19.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota18 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade19.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel19, ObjetoTextBoxInvisivelGrade19})
        Me.TextBox184.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.550201416015625R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997989654541016R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Color = System.Drawing.Color.Black
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "= Fields.Data.Campo18"
        Me.TextBox185.CanGrow = False
        ObjetoTextBoxVisivel20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        ObjetoTextBoxVisivel20.Style.Color = System.Drawing.Color.Navy
        ObjetoTextBoxVisivel20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxVisivel20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxVisivel20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ObjetoTextBoxInvisivelGrade20.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota9 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        ObjetoTextBoxInvisivelGrade20.Style.Color = System.Drawing.Color.Red
        ObjetoTextBoxInvisivelGrade20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ObjetoTextBoxInvisivelGrade20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        ObjetoTextBoxInvisivelGrade20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {ObjetoTextBoxVisivel20, ObjetoTextBoxInvisivelGrade20})
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.649800300598145R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499992251396179R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.Data.Campo9"
        Me.TextBox186.CanGrow = False
    End Sub
End Class
End Namespace
