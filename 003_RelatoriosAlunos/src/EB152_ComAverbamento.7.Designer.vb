Namespace Relatorios.Alunos
Partial Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
        Dim formattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule57 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule62 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule63 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule64 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule65 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox176
        '
        formattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule33.Style.Color = System.Drawing.Color.Navy
        formattingRule33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule34.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota10 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule34.Style.Color = System.Drawing.Color.Red
        formattingRule34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33, formattingRule34})
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.950400352478027R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997999787330627R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox176.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.Color = System.Drawing.Color.Black
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= Fields.Data.Campo10"
        '
        'TextBox177
        '
        Me.TextBox177.CanGrow = False
        formattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule35.Style.Color = System.Drawing.Color.Navy
        formattingRule35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule36.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota11 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule36.Style.Color = System.Drawing.Color.Red
        formattingRule36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule35, formattingRule36})
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.75040054321289R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496035099029541R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.Data.Campo11"
        '
        'TextBox178
        '
        Me.TextBox178.CanGrow = False
        formattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule37.Style.Color = System.Drawing.Color.Navy
        formattingRule37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule38.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota13 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule38.Style.Color = System.Drawing.Color.Red
        formattingRule38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule37, formattingRule38})
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.250402450561523R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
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
        '
        'TextBox179
        '
        Me.TextBox179.CanGrow = False
        formattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule39.Style.Color = System.Drawing.Color.Navy
        formattingRule39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule40.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota12 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule40.Style.Color = System.Drawing.Color.Red
        formattingRule40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule39, formattingRule40})
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500203132629395R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499991059303284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.Color = System.Drawing.Color.Black
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Fields.Data.Campo12"
        '
        'TextBox180
        '
        Me.TextBox180.CanGrow = False
        formattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule41.Style.Color = System.Drawing.Color.Navy
        formattingRule41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule42.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota16 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule42.Style.Color = System.Drawing.Color.Red
        formattingRule42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41, formattingRule42})
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550403594970703R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000979423523R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.Color = System.Drawing.Color.Black
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "= Fields.Data.Campo16"
        '
        'TextBox181
        '
        Me.TextBox181.CanGrow = False
        formattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule43.Style.Color = System.Drawing.Color.Navy
        formattingRule43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule44.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota17 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule44.Style.Color = System.Drawing.Color.Red
        formattingRule44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule43, formattingRule44})
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.350404739379883R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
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
        '
        'TextBox182
        '
        Me.TextBox182.CanGrow = False
        formattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule45.Style.Color = System.Drawing.Color.Navy
        formattingRule45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule46.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota15 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule46.Style.Color = System.Drawing.Color.Red
        formattingRule46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule45, formattingRule46})
        Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800199508666992R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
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
        '
        'TextBox183
        '
        Me.TextBox183.CanGrow = False
        formattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule47.Style.Color = System.Drawing.Color.Navy
        formattingRule47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule48.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota14 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule48.Style.Color = System.Drawing.Color.Red
        formattingRule48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule47, formattingRule48})
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.05040168762207R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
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
        '
        'TextBox184
        '
        Me.TextBox184.CanGrow = False
        formattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule49.Style.Color = System.Drawing.Color.Navy
        formattingRule49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule50.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota18 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule50.Style.Color = System.Drawing.Color.Red
        formattingRule50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule49, formattingRule50})
        Me.TextBox184.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.15040397644043R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499958276748657R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Color = System.Drawing.Color.Black
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "= Fields.Data.Campo18"
        '
        'TextBox185
        '
        Me.TextBox185.CanGrow = False
        formattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule51.Style.Color = System.Drawing.Color.Navy
        formattingRule51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule52.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota9 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule52.Style.Color = System.Drawing.Color.Red
        formattingRule52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule51, formattingRule52})
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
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
        '
        'TextBox186
        '
        Me.TextBox186.CanGrow = False
        formattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule53.Style.Color = System.Drawing.Color.Navy
        formattingRule53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule54.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota5 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule54.Style.Color = System.Drawing.Color.Red
        formattingRule54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule53, formattingRule54})
        Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200601577758789R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498005032539368R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.Data.Campo5"
        '
        'TextBox187
        '
        Me.TextBox187.CanGrow = False
        formattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule55.Style.Color = System.Drawing.Color.Navy
        formattingRule55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule56.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota6 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule56.Style.Color = System.Drawing.Color.Red
        formattingRule56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule55, formattingRule56})
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.950401306152344R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495987415313721R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "= Fields.Data.Campo6"
        '
        'TextBox188
        '
        Me.TextBox188.CanGrow = False
        formattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule57.Style.Color = System.Drawing.Color.Navy
        formattingRule57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule58.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota8 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule58.Style.Color = System.Drawing.Color.Red
        formattingRule58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule57, formattingRule58})
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.450404167175293R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7497997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= Fields.Data.Campo8"
        '
        'TextBox189
        '
        Me.TextBox189.CanGrow = False
        formattingRule59.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule59.Style.Color = System.Drawing.Color.Navy
        formattingRule59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule60.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota7 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule60.Style.Color = System.Drawing.Color.Red
        formattingRule60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule59, formattingRule60})
        Me.TextBox189.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox189.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "= Fields.Data.Campo7"
        '
        'TextBox190
        '
        Me.TextBox190.CanGrow = False
        formattingRule61.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule61.Style.Color = System.Drawing.Color.Navy
        formattingRule61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule62.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota3 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule62.Style.Color = System.Drawing.Color.Red
        formattingRule62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule61, formattingRule62})
        Me.TextBox190.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.70020055770874R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "= Fields.Data.Campo3"
        '
        'TextBox191
        '
        Me.TextBox191.CanGrow = False
        formattingRule63.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule63.Style.Color = System.Drawing.Color.Navy
        formattingRule63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule64.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota4 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule64.Style.Color = System.Drawing.Color.Red
        formattingRule64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        formattingRule64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule63, formattingRule64})
        Me.TextBox191.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4504008293151855R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox191.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Color = System.Drawing.Color.Black
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "= Fields.Data.Campo4"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOrgaoGestao, Me.txtTituloDocente, Me.txtTituloSecretario, Me.txtSecretario, Me.txtDTNome, Me.txtNomeOrgaoGestao, Me.txtIDRelatorio, Me.TextBox53, Me.TextBox100, Me.htmlLegenda})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtOrgaoGestao
        '
        formattingRule65.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule65.Style.Visible = False
        Me.txtOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule65})
        Me.txtOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.txtOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtOrgaoGestao.Value = ""
    End Sub

End Class
End Namespace
