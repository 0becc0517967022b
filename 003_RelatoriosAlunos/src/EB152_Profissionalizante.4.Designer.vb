Namespace Relatorios.Alunos
Partial Class EB152_Profissionalizante
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim NavyFormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule37 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule38 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule39 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule40 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule41 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule42 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule43 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule44 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule45 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule46 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule47 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule48 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule49 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule50 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule51 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule52 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim NavyFormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim RedFormattingRule53 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'txtAbcensesFI9
        '
        Me.txtAbcensesFI9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI9.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI9.Value = "= Fields.Data.Campo28"
        '
        'txtAbcensesFJ11
        '
        Me.txtAbcensesFJ11.CanGrow = False
        NavyFormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule37.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule37.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota33 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule37.Style.Color = System.Drawing.Color.Red
        RedFormattingRule37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule37, RedFormattingRule37})
        Me.txtAbcensesFJ11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.400613784790039R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFJ11.Name = "txtAbcensesFJ11"
        Me.txtAbcensesFJ11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74958729743957517R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFJ11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFJ11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ11.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ11.Value = "= Fields.Data.Campo33"
        '
        'txtAbcensesFI10
        '
        Me.txtAbcensesFI10.CanGrow = False
        NavyFormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule38.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule38.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota31 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule38.Style.Color = System.Drawing.Color.Red
        RedFormattingRule38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule38, RedFormattingRule38})
        Me.txtAbcensesFI10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.901002883911133R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI10.Name = "txtAbcensesFI10"
        Me.txtAbcensesFI10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960023164749146R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI10.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI10.Value = "= Fields.Data.Campo31"
        '
        'TextBox161
        '
        Me.TextBox161.CanGrow = False
        NavyFormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule39.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule39.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota32 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule39.Style.Color = System.Drawing.Color.Red
        RedFormattingRule39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule39, RedFormattingRule39})
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.650802612304688R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74961316585540771R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox161.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Color = System.Drawing.Color.Black
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "= Fields.Data.Campo32"
        '
        'txtAbcensesFJ10
        '
        Me.txtAbcensesFJ10.CanGrow = False
        NavyFormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule40.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule40.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota30 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule40.Style.Color = System.Drawing.Color.Red
        RedFormattingRule40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule40, RedFormattingRule40})
        Me.txtAbcensesFJ10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.151655197143555R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFJ10.Name = "txtAbcensesFJ10"
        Me.txtAbcensesFJ10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74874436855316162R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFJ10.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFJ10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ10.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ10.Value = "= Fields.Data.Campo30"
        '
        'TextBox163
        '
        Me.TextBox163.CanGrow = False
        NavyFormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule41.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule41.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota29 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule41.Style.Color = System.Drawing.Color.Red
        RedFormattingRule41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule41, RedFormattingRule41})
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.400602340698242R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75085663795471191R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Color = System.Drawing.Color.Black
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Fields.Data.Campo29"
        '
        'TextBox164
        '
        Me.TextBox164.CanGrow = False
        NavyFormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule42.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule42.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota38 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule42.Style.Color = System.Drawing.Color.Red
        RedFormattingRule42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule42, RedFormattingRule42})
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.15080642700195R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960017204284668R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.Color = System.Drawing.Color.Black
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Fields.Data.Campo38"
        '
        'TextBox165
        '
        Me.TextBox165.CanGrow = False
        NavyFormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule43.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule43.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota41 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule43.Style.Color = System.Drawing.Color.Red
        RedFormattingRule43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule43, RedFormattingRule43})
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(35.450801849365234R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960023164749146R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox165.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.Color = System.Drawing.Color.Black
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "= Fields.Data.Campo41"
        '
        'txtAbcensesFI13
        '
        Me.txtAbcensesFI13.CanGrow = False
        NavyFormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule44.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule44.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota40 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule44.Style.Color = System.Drawing.Color.Red
        RedFormattingRule44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule44, RedFormattingRule44})
        Me.txtAbcensesFI13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(34.651218414306641R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI13.Name = "txtAbcensesFI13"
        Me.txtAbcensesFI13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79938721656799316R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI13.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI13.Value = "= Fields.Data.Campo40"
        '
        'txtAbcensesFJ13
        '
        Me.txtAbcensesFJ13.CanGrow = False
        NavyFormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule45.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule45.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota39 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule45.Style.Color = System.Drawing.Color.Red
        RedFormattingRule45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule45, RedFormattingRule45})
        Me.txtAbcensesFJ13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(33.900604248046875R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFJ13.Name = "txtAbcensesFJ13"
        Me.txtAbcensesFJ13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960023164749146R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFJ13.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFJ13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ13.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ13.Value = "= Fields.Data.Campo39"
        '
        'TextBox169
        '
        Me.TextBox169.CanGrow = False
        NavyFormattingRule46.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule46.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule46})
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.20099639892578R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4494028091430664R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox169.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.Color = System.Drawing.Color.Black
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.LineColor = System.Drawing.Color.Black
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.Data.Averbamento"
        '
        'TextBox170
        '
        Me.TextBox170.CanGrow = False
        NavyFormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule47.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule47.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota35 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule47.Style.Color = System.Drawing.Color.Red
        RedFormattingRule47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule47, RedFormattingRule47})
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.90060043334961R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000071525573731R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.Color = System.Drawing.Color.Black
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Fields.Data.Campo35"
        '
        'txtAbcensesFI11
        '
        Me.txtAbcensesFI11.CanGrow = False
        NavyFormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule48.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule48.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota34 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule48.Style.Color = System.Drawing.Color.Red
        RedFormattingRule48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule48, RedFormattingRule48})
        Me.txtAbcensesFI11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.150400161743164R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI11.Name = "txtAbcensesFI11"
        Me.txtAbcensesFI11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75000071525573731R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI11.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI11.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI11.Value = "= Fields.Data.Campo34"
        '
        'txtAbcensesFJ12
        '
        Me.txtAbcensesFJ12.CanGrow = False
        NavyFormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule49.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule49.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota36 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule49.Style.Color = System.Drawing.Color.Red
        RedFormattingRule49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule49, RedFormattingRule49})
        Me.txtAbcensesFJ12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(31.651199340820312R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFJ12.Name = "txtAbcensesFJ12"
        Me.txtAbcensesFJ12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74919652938842773R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFJ12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ12.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFJ12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ12.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ12.Value = "= Fields.Data.Campo36"
        '
        'txtAbcensesFI12
        '
        Me.txtAbcensesFI12.CanGrow = False
        NavyFormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule50.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule50.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota37 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule50.Style.Color = System.Drawing.Color.Red
        RedFormattingRule50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule50, RedFormattingRule50})
        Me.txtAbcensesFI12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.400604248046875R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI12.Name = "txtAbcensesFI12"
        Me.txtAbcensesFI12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.74960023164749146R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI12.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI12.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI12.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI12.Value = "= Fields.Data.Campo37"
        '
        'txtAbcensesFI6
        '
        Me.txtAbcensesFI6.CanGrow = False
        NavyFormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule51.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule51.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota19 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule51.Style.Color = System.Drawing.Color.Red
        RedFormattingRule51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule51, RedFormattingRule51})
        Me.txtAbcensesFI6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.900600433349609R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI6.Name = "txtAbcensesFI6"
        Me.txtAbcensesFI6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496005296707153R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI6.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI6.Value = "= Fields.Data.Campo19"
        '
        'TextBox175
        '
        Me.TextBox175.CanGrow = False
        NavyFormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule52.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule52.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota20 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule52.Style.Color = System.Drawing.Color.Red
        RedFormattingRule52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule52, RedFormattingRule52})
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.650402069091797R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75418168306350708R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= Fields.Data.Campo20"
        '
        'txtAbcensesFI3
        '
        Me.txtAbcensesFI3.CanGrow = False
        NavyFormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        NavyFormattingRule53.Style.Color = System.Drawing.Color.Navy
        NavyFormattingRule53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        NavyFormattingRule53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        NavyFormattingRule53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        RedFormattingRule53.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota10 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        RedFormattingRule53.Style.Color = System.Drawing.Color.Red
        RedFormattingRule53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        RedFormattingRule53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        RedFormattingRule53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {NavyFormattingRule53, RedFormattingRule53})
        Me.txtAbcensesFI3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.950400352478027R), Telerik.Reporting.Drawing.Unit.Cm(0.0058329771272838116R))
        Me.txtAbcensesFI3.Name = "txtAbcensesFI3"
        Me.txtAbcensesFI3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.79979997873306274R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAbcensesFI3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI3.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtAbcensesFI3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI3.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI3.Value = "= Fields.Data.Campo10"
        '
        'TextBox177
        '
        Me.TextBox177.CanGrow = False
    End Sub
End Class
End Namespace
