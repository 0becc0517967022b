Partial Public Class P14
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Private Sub InitializeComponentPart14()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule24 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule25 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule27 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule28 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule29 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule30 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule31 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim location1 As Telerik.Reporting.Drawing.PointU
        Dim size1 As Telerik.Reporting.Drawing.SizeU
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo28", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule21.Style.Color = System.Drawing.Color.Red
        Me.TextBox172.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20, formattingRule21})
        Me.TextBox172.Name = "TextBox172"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox172.Size = size1
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= VerificaValor(Fields.Campo28)"
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo29", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule23.Style.Color = System.Drawing.Color.Red
        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox173.Name = "TextBox173"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox173.Size = size1
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= VerificaValor(Fields.Campo29)"
        formattingRule24.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule24.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule25.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo30", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule25.Style.Color = System.Drawing.Color.Red
        Me.TextBox174.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule24, formattingRule25})
        Me.TextBox174.Name = "TextBox174"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox174.Size = size1
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= VerificaValor(Fields.Campo30)"
        formattingRule27.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule27.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule28.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo31", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule28.Style.Color = System.Drawing.Color.Red
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule27, formattingRule28})
        Me.TextBox175.Name = "TextBox175"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox175.Size = size1
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= VerificaValor(Fields.Campo31)"
        formattingRule29.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule29.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule30.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo32", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule30.Style.Color = System.Drawing.Color.Red
        Me.TextBox176.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule29, formattingRule30})
        Me.TextBox176.Name = "TextBox176"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox176.Size = size1
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= VerificaValor(Fields.Campo32)"
        formattingRule31.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule31.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule32.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo33", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule32.Style.Color = System.Drawing.Color.Red
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule31, formattingRule32})
        Me.TextBox177.Name = "TextBox177"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox177.Size = size1
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= VerificaValor(Fields.Campo33)"
        formattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule33.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule34.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo34", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule34.Style.Color = System.Drawing.Color.Red
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule33, formattingRule34})
        Me.TextBox178.Name = "TextBox178"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox178.Size = size1
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= VerificaValor(Fields.Campo34)"
        formattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule35.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule36.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo35", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule36.Style.Color = System.Drawing.Color.Red
        Me.TextBox179.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule35, formattingRule36})
        Me.TextBox179.Name = "TextBox179"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox179.Size = size1
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= VerificaValor(Fields.Campo35)"
        formattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule37.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule38.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo36", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule38.Style.Color = System.Drawing.Color.Red
        Me.TextBox180.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule37, formattingRule38})
        Me.TextBox180.Name = "TextBox180"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox180.Size = size1
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "= VerificaValor(Fields.Campo36)"
        formattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule39.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule40.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo37", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule40.Style.Color = System.Drawing.Color.Red
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule39, formattingRule40})
        Me.TextBox181.Name = "TextBox181"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox181.Size = size1
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "= VerificaValor(Fields.Campo37)"
        formattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule41.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule42.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo38", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule42.Style.Color = System.Drawing.Color.Red
        Me.TextBox182.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule41, formattingRule42})
        Me.TextBox182.Name = "TextBox182"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox182.Size = size1
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "= VerificaValor(Fields.Campo38)"
        formattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule43.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule44.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo39", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule44.Style.Color = System.Drawing.Color.Red
        Me.TextBox183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule43, formattingRule44})
        Me.TextBox183.Name = "TextBox183"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox183.Size = size1
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "= VerificaValor(Fields.Campo39)"
        formattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule45.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule46.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo40", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule46.Style.Color = System.Drawing.Color.Red
        Me.TextBox184.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule45, formattingRule46})
        Me.TextBox184.Name = "TextBox184"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox184.Size = size1
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "= VerificaValor(Fields.Campo40)"
        formattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule47.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule48.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo41", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule48.Style.Color = System.Drawing.Color.Red
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule47, formattingRule48})
        Me.TextBox185.Name = "TextBox185"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox185.Size = size1
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= VerificaValor(Fields.Campo41)"
        formattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule49.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule50.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo42", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule50.Style.Color = System.Drawing.Color.Red
        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule49, formattingRule50})
        Me.TextBox186.Name = "TextBox186"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox186.Size = size1
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= VerificaValor(Fields.Campo42)"
        formattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule51.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule52.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo43", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule52.Style.Color = System.Drawing.Color.Red
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule51, formattingRule52})
        Me.TextBox187.Name = "TextBox187"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox187.Size = size1
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "= VerificaValor(Fields.Campo43)"
        formattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule53.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule54.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo44", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule54.Style.Color = System.Drawing.Color.Red
        Me.TextBox229.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule53, formattingRule54})
        Me.TextBox229.Name = "TextBox229"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox229.Size = size1
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "= VerificaValor(Fields.Campo44)"
        formattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule55.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule56.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo45", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule56.Style.Color = System.Drawing.Color.Red
        Me.TextBox243.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule55, formattingRule56})
        Me.TextBox243.Name = "TextBox243"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox243.Size = size1
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "= VerificaValor(Fields.Campo45)"
        formattingRule57.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule57.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        formattingRule58.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComFaltaCampo46", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule58.Style.Color = System.Drawing.Color.Red
        Me.TextBox245.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule57, formattingRule58})
        Me.TextBox245.Name = "TextBox245"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox245.Size = size1
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "= VerificaValor(Fields.Campo46)"
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.500602126121521R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelGroupFooterSection1})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.Style.Visible = false
        Me.PanelGroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel13, Me.Panel11, Me.Panel12, Me.Panel10})
        Me.PanelGroupFooterSection1.KeepTogether = true
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.PanelGroupFooterSection1.Location = location1
        Me.PanelGroupFooterSection1.Name = "PanelGroupFooterSection1"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95001983642578R), Telerik.Reporting.Drawing.Unit.Cm(1.5004018545150757R))
        Me.PanelGroupFooterSection1.Size = size1
        Me.PanelGroupFooterSection1.Style.Visible = true
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox51})
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.47020721435547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel13.Location = location1
        Me.Panel13.Name = "Panel13"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.479812741279602R), Telerik.Reporting.Drawing.Unit.Cm(1.5004017353057861R))
        Me.Panel13.Size = size1
        Me.TextBox51.Docking = Telerik.Reporting.DockingStyle.Fill
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox51.Location = location1
        Me.TextBox51.Name = "TextBox51"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.479812741279602R), Telerik.Reporting.Drawing.Unit.Cm(1.5004017353057861R))
        Me.TextBox51.Size = size1
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "Averbamento"
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox99, Me.txtMod_4_3, Me.txtMod_4_4, Me.txtMod_4_5, Me.txtMod_4_6, Me.txtMod_4_7, Me.txtMod_4_8, Me.txtMod_4_9, Me.txtMod_4_10, Me.txtMod_4_11, Me.txtMod_4_12, Me.txtMod_4_13, Me.txtMod_4_14, Me.txtMod_4_15, Me.txtMod_4_16, Me.txtMod_4_17, Me.txtMod_4_18, Me.txtMod_4_19, Me.txtMod_4_20, Me.txtMod_4_21, Me.txtMod_4_22, Me.txtMod_4_23, Me.txtMod_4_24, Me.txtMod_4_25, Me.txtMod_4_26, Me.txtMod_4_27, Me.txtMod_4_28, Me.txtMod_4_29, Me.txtMod_4_30, Me.txtMod_4_31, Me.txtMod_4_32, Me.txtMod_4_33, Me.txtMod_4_34, Me.txtMod_4_35, Me.txtMod_4_36, Me.txtMod_4_37, Me.txtMod_4_38, Me.txtMod_4_39, Me.txtMod_4_40, Me.txtMod_4_41, Me.txtMod_4_42, Me.txtMod_4_43, Me.txtMod_4_44, Me.txtMod_4_45, Me.txtMod_4_46})
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5002999901771545R))
        Me.Panel11.Location = location1
        Me.Panel11.Name = "Panel11"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(38.47000503540039R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Panel11.Size = size1
        Me.TextBox99.Docking = Telerik.Reporting.DockingStyle.Left
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox99.Location = location1
        Me.TextBox99.Name = "TextBox99"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox99.Size = size1
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Color = System.Drawing.Color.Green
        Me.TextBox99.Style.Font.Bold = True
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.StyleName = ""
        Me.TextBox99.Value = "Módulo / UFCD n.º"
        Me.txtMod_4_3.Docking = Telerik.Reporting.DockingStyle.Left
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_3.Location = location1
        Me.txtMod_4_3.Name = "txtMod_4_3"
        size1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMod_4_3.Size = size1
        Me.txtMod_4_3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMod_4_3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMod_4_3.Style.Color = System.Drawing.Color.Green
        Me.txtMod_4_3.Style.Font.Bold = True
        Me.txtMod_4_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_4_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_4_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_4_3.StyleName = ""
        Me.txtMod_4_3.Value = ""
        Me.txtMod_4_4.Docking = Telerik.Reporting.DockingStyle.Left
        location1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.650000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_4_4.Location = location1
        Me.txtMod_4_4.Name = "txtMod_4_4"
    End Sub

#End Region
End Class
