Namespace Relatorios.Alunos
Partial Public Class EB152_Profissionalizante
    Inherits Telerik.Reporting.Report
#Region "Component Designer generated code"
    Private Sub InitializeComponentPart5()
        Dim filtroNota111 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor111 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroNota4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim filtroCor4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FiltroPodeExibir As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'filtroNota111
        '
        filtroNota111.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota111.Style.Color = System.Drawing.Color.Navy
        filtroNota111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor111
        '
        filtroCor111.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota11 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor111.Style.Color = System.Drawing.Color.Red
        filtroCor111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota111, filtroCor111})
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.75040054321289R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496035099029541R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Fields.Data.Campo11"
        Me.txtAbcensesFI4.CanGrow() = False
        '
        'filtroNota13
        '
        filtroNota13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota13.Style.Color = System.Drawing.Color.Navy
        filtroNota13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor13
        '
        filtroCor13.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota13 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor13.Style.Color = System.Drawing.Color.Red
        filtroCor13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota13, filtroCor13})
        Me.txtAbcensesFI4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.250402450561523R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFI4.Name = "txtAbcensesFI4"
        Me.txtAbcensesFI4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997974157333374R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFI4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFI4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI4.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI4.Value = "= Fields.Data.Campo13"
        Me.txtAbcensesFJ4.CanGrow() = False
        '
        'filtroNota12
        '
        filtroNota12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota12.Style.Color = System.Drawing.Color.Navy
        filtroNota12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor12
        '
        filtroCor12.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota12 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor12.Style.Color = System.Drawing.Color.Red
        filtroCor12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota12, filtroCor12})
        Me.txtAbcensesFJ4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500203132629395R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ4.Name = "txtAbcensesFJ4"
        Me.txtAbcensesFJ4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499991059303284R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ4.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ4.Value = "= Fields.Data.Campo12"
        Me.txtAbcensesFI5.CanGrow() = False
        '
        'filtroNota16
        '
        filtroNota16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota16.Style.Color = System.Drawing.Color.Navy
        filtroNota16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor16
        '
        filtroCor16.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota16 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor16.Style.Color = System.Drawing.Color.Red
        filtroCor16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota16, filtroCor16})
        Me.txtAbcensesFI5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550403594970703R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFI5.Name = "txtAbcensesFI5"
        Me.txtAbcensesFI5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000979423523R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFI5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFI5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI5.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI5.Value = "= Fields.Data.Campo16"
        Me.TextBox181.CanGrow() = False
        '
        'filtroNota17
        '
        filtroNota17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota17.Style.Color = System.Drawing.Color.Navy
        filtroNota17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor17
        '
        filtroCor17.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota17 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor17.Style.Color = System.Drawing.Color.Red
        filtroCor17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota17, filtroCor17})
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.350404739379883R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998000979423523R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "= Fields.Data.Campo17"
        Me.txtAbcensesFJ5.CanGrow() = False
        '
        'filtroNota15
        '
        filtroNota15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota15.Style.Color = System.Drawing.Color.Navy
        filtroNota15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor15
        '
        filtroCor15.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota15 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor15.Style.Color = System.Drawing.Color.Red
        filtroCor15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota15, filtroCor15})
        Me.txtAbcensesFJ5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800199508666992R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ5.Name = "txtAbcensesFJ5"
        Me.txtAbcensesFJ5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500023245811462R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ5.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ5.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ5.Value = "= Fields.Data.Campo15"
        Me.TextBox183.CanGrow() = False
        '
        'filtroNota14
        '
        filtroNota14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota14.Style.Color = System.Drawing.Color.Navy
        filtroNota14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor14
        '
        filtroCor14.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota14 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor14.Style.Color = System.Drawing.Color.Red
        filtroCor14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota14, filtroCor14})
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.05040168762207R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495986223220825R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.Color = System.Drawing.Color.Black
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "= Fields.Data.Campo14"
        Me.txtAbcensesFJ6.CanGrow() = False
        '
        'filtroNota18
        '
        filtroNota18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota18.Style.Color = System.Drawing.Color.Navy
        filtroNota18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor18
        '
        filtroCor18.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota18 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor18.Style.Color = System.Drawing.Color.Red
        filtroCor18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota18, filtroCor18})
        Me.txtAbcensesFJ6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.15040397644043R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ6.Name = "txtAbcensesFJ6"
        Me.txtAbcensesFJ6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499958276748657R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ6.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ6.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ6.Value = "= Fields.Data.Campo18"
        Me.txtAbcensesFJ3.CanGrow() = False
        '
        'filtroNota9
        '
        filtroNota9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota9.Style.Color = System.Drawing.Color.Navy
        filtroNota9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor9
        '
        filtroCor9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota9 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor9.Style.Color = System.Drawing.Color.Red
        filtroCor9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota9, filtroCor9})
        Me.txtAbcensesFJ3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ3.Name = "txtAbcensesFJ3"
        Me.txtAbcensesFJ3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499992251396179R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ3.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ3.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ3.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ3.Value = "= Fields.Data.Campo9"
        Me.TextBox186.CanGrow() = False
        '
        'filtroNota5
        '
        filtroNota5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota5.Style.Color = System.Drawing.Color.Navy
        filtroNota5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor5
        '
        filtroCor5.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota5 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor5.Style.Color = System.Drawing.Color.Red
        filtroCor5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota5, filtroCor5})
        Me.TextBox186.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200601577758789R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498005032539368R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.Data.Campo5"
        Me.txtAbcensesFJ2.CanGrow() = False
        '
        'filtroNota6
        '
        filtroNota6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota6.Style.Color = System.Drawing.Color.Navy
        filtroNota6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor6
        '
        filtroCor6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota6 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor6.Style.Color = System.Drawing.Color.Red
        filtroCor6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota6, filtroCor6})
        Me.txtAbcensesFJ2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.950401306152344R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ2.Name = "txtAbcensesFJ2"
        Me.txtAbcensesFJ2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495987415313721R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFJ2.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ2.Value = "= Fields.Data.Campo6"
        Me.TextBox188.CanGrow() = False
        '
        'filtroNota8
        '
        filtroNota8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota8.Style.Color = System.Drawing.Color.Navy
        filtroNota8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor8
        '
        filtroCor8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota8 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor8.Style.Color = System.Drawing.Color.Red
        filtroCor8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota8, filtroCor8})
        Me.TextBox188.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.450404167175293R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7497997283935547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "= Fields.Data.Campo8"
        Me.txtAbcensesFI2.CanGrow() = False
        '
        'filtroNota7
        '
        filtroNota7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota7.Style.Color = System.Drawing.Color.Navy
        filtroNota7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor7
        '
        filtroCor7.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota7 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor7.Style.Color = System.Drawing.Color.Red
        filtroCor7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota7, filtroCor7})
        Me.txtAbcensesFI2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFI2.Name = "txtAbcensesFI2"
        Me.txtAbcensesFI2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFI2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFI2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI2.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI2.Value = "= Fields.Data.Campo7"
        Me.txtAbcensesFJ1.CanGrow() = False
        '
        'filtroNota3
        '
        filtroNota3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota3.Style.Color = System.Drawing.Color.Navy
        filtroNota3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor3
        '
        filtroCor3.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota3 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor3.Style.Color = System.Drawing.Color.Red
        filtroCor3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota3, filtroCor3})
        Me.txtAbcensesFJ1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.70020055770874R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFJ1.Name = "txtAbcensesFJ1"
        Me.txtAbcensesFJ1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFJ1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFJ1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFJ1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFJ1.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFJ1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFJ1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFJ1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFJ1.Value = "= Fields.Data.Campo3"
        Me.txtAbcensesFI1.CanGrow() = False
        '
        'filtroNota4
        '
        filtroNota4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        filtroNota4.Style.Color = System.Drawing.Color.Navy
        filtroNota4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'filtroCor4
        '
        filtroCor4.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Data.ENota4 = True, True, False)", Telerik.Reporting.FilterOperator.Equal, "False"))
        filtroCor4.Style.Color = System.Drawing.Color.Red
        filtroCor4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        filtroCor4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        filtroCor4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {filtroNota4, filtroCor4})
        Me.txtAbcensesFI1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4504008293151855R), Telerik.Reporting.Drawing.Unit.Cm(0.005832977127283812R))
        Me.txtAbcensesFI1.Name = "txtAbcensesFI1"
        Me.txtAbcensesFI1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtAbcensesFI1.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAbcensesFI1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtAbcensesFI1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAbcensesFI1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAbcensesFI1.Style.Color = System.Drawing.Color.Black
        Me.txtAbcensesFI1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAbcensesFI1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAbcensesFI1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAbcensesFI1.Value = "= Fields.Data.Campo4"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOrgaoGestao, Me.txtTituloDocente, Me.txtTituloSecretario, Me.txtSecretario, Me.txtDTNome, Me.txtNomeOrgaoGestao, Me.txtIDRelatorio, Me.TextBox53, Me.TextBox100, Me.htmlLegenda})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        FiltroPodeExibir.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.EscondeDiretor", Telerik.Reporting.FilterOperator.Equal, "True"))
        FiltroPodeExibir.Style.Visible = False
        Me.txtOrgaoGestao.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FiltroPodeExibir})
        Me.txtOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.0R), Telerik.Reporting.Drawing.Unit.Cm(0.21145834028720856R))
        Me.txtOrgaoGestao.Name = "txtOrgaoGestao"
        Me.txtOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(1.099799633026123R))
        Me.txtOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtOrgaoGestao.Value = ""
    End Sub
#End Region
End Class
End Namespace
