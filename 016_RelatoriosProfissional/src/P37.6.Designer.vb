Partial Class P37
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    Private Sub InitializeComponentPart7()
        Dim sizeProperty As Telerik.Reporting.Drawing.SizeU
        Me.TextBox128.Value = "=TemDadosTotal(Sum(Fields.SegundoPeriodo1), ""-"")"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox129.Size = sizeProperty
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Color = System.Drawing.Color.Navy
        Me.TextBox129.Style.Font.Bold = True
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox129.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox129.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo1), ""-"")"
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox131.Size = sizeProperty
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Color = System.Drawing.Color.Black
        Me.TextBox131.Style.Font.Bold = True
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox131.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "=TemDadosTotal(SUM(Fields.Total1), ""-"")"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox132.Size = sizeProperty
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Color = System.Drawing.Color.Green
        Me.TextBox132.Style.Font.Bold = True
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo2), ""-"")"
        '
        'TextBox314
        '
        Me.TextBox314.Name = "TextBox314"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox314.Size = sizeProperty
        Me.TextBox314.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox314.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox314.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox314.Style.Font.Bold = True
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox314.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox314.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox314.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo2), ""-"")"
        '
        'TextBox315
        '
        Me.TextBox315.Name = "TextBox315"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox315.Size = sizeProperty
        Me.TextBox315.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox315.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox315.Style.Color = System.Drawing.Color.Navy
        Me.TextBox315.Style.Font.Bold = True
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox315.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox315.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo2), ""-"")"
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox316.Size = sizeProperty
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.Color = System.Drawing.Color.Black
        Me.TextBox316.Style.Font.Bold = True
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox316.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox316.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "=TemDadosTotal(SUM(Fields.Total2), ""-"")"
        '
        'TextBox317
        '
        Me.TextBox317.Name = "TextBox317"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox317.Size = sizeProperty
        Me.TextBox317.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox317.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox317.Style.Color = System.Drawing.Color.Green
        Me.TextBox317.Style.Font.Bold = True
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox317.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox317.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo3), ""-"")"
        '
        'TextBox319
        '
        Me.TextBox319.Name = "TextBox319"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox319.Size = sizeProperty
        Me.TextBox319.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox319.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox319.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox319.Style.Font.Bold = True
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox319.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox319.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo3), ""-"")"
        '
        'TextBox320
        '
        Me.TextBox320.Name = "TextBox320"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox320.Size = sizeProperty
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.Color = System.Drawing.Color.Navy
        Me.TextBox320.Style.Font.Bold = True
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox320.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox320.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo3), ""-"")"
        '
        'TextBox321
        '
        Me.TextBox321.Name = "TextBox321"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox321.Size = sizeProperty
        Me.TextBox321.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox321.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox321.Style.Color = System.Drawing.Color.Black
        Me.TextBox321.Style.Font.Bold = True
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox321.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox321.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.Value = "=TemDadosTotal(SUM(Fields.Total3), ""-"")"
        '
        'TextBox322
        '
        Me.TextBox322.Name = "TextBox322"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox322.Size = sizeProperty
        Me.TextBox322.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox322.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox322.Style.Color = System.Drawing.Color.Green
        Me.TextBox322.Style.Font.Bold = True
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox322.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox322.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox322.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo4), ""-"")"
        '
        'TextBox324
        '
        Me.TextBox324.Name = "TextBox324"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox324.Size = sizeProperty
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox324.Style.Font.Bold = True
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox324.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox324.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo4), ""-"")"
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox325.Size = sizeProperty
        Me.TextBox325.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox325.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox325.Style.Color = System.Drawing.Color.Navy
        Me.TextBox325.Style.Font.Bold = True
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox325.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox325.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox325.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo4), ""-"")"
        '
        'TextBox326
        '
        Me.TextBox326.Name = "TextBox326"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox326.Size = sizeProperty
        Me.TextBox326.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox326.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox326.Style.Color = System.Drawing.Color.Black
        Me.TextBox326.Style.Font.Bold = True
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox326.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox326.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox326.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.Value = "=TemDadosTotal(SUM(Fields.Total4), ""-"")"
        '
        'TextBox327
        '
        Me.TextBox327.Name = "TextBox327"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox327.Size = sizeProperty
        Me.TextBox327.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox327.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox327.Style.Color = System.Drawing.Color.Green
        Me.TextBox327.Style.Font.Bold = True
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox327.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox327.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox327.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo5), ""-"")"
        '
        'TextBox329
        '
        Me.TextBox329.Name = "TextBox329"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox329.Size = sizeProperty
        Me.TextBox329.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox329.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox329.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox329.Style.Font.Bold = True
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox329.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox329.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox329.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo5), ""-"")"
        '
        'TextBox330
        '
        Me.TextBox330.Name = "TextBox330"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox330.Size = sizeProperty
        Me.TextBox330.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox330.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox330.Style.Color = System.Drawing.Color.Navy
        Me.TextBox330.Style.Font.Bold = True
        Me.TextBox330.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox330.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox330.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox330.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox330.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox330.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo5), ""-"")"
        '
        'TextBox331
        '
        Me.TextBox331.Name = "TextBox331"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox331.Size = sizeProperty
        Me.TextBox331.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox331.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox331.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox331.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox331.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox331.Style.Color = System.Drawing.Color.Black
        Me.TextBox331.Style.Font.Bold = True
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox331.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox331.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox331.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "=TemDadosTotal(SUM(Fields.Total5), ""-"")"
        '
        'TextBox332
        '
        Me.TextBox332.Name = "TextBox332"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox332.Size = sizeProperty
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.Color = System.Drawing.Color.Green
        Me.TextBox332.Style.Font.Bold = True
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox332.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox332.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo6), ""-"")"
        '
        'TextBox334
        '
        Me.TextBox334.Name = "TextBox334"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox334.Size = sizeProperty
        Me.TextBox334.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox334.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox334.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox334.Style.Font.Bold = True
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox334.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox334.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox334.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo6), ""-"")"
        '
        'TextBox335
        '
        Me.TextBox335.Name = "TextBox335"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox335.Size = sizeProperty
        Me.TextBox335.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox335.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox335.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox335.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox335.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox335.Style.Color = System.Drawing.Color.Navy
        Me.TextBox335.Style.Font.Bold = True
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox335.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox335.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox335.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo6), ""-"")"
        '
        'TextBox336
        '
        Me.TextBox336.Name = "TextBox336"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox336.Size = sizeProperty
        Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.Color = System.Drawing.Color.Black
        Me.TextBox336.Style.Font.Bold = True
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox336.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox336.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.Value = "=TemDadosTotal(SUM(Fields.Total6), ""-"")"
        '
        'TextBox337
        '
        Me.TextBox337.Name = "TextBox337"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox337.Size = sizeProperty
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox337.Style.Color = System.Drawing.Color.Green
        Me.TextBox337.Style.Font.Bold = True
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox337.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox337.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo7), ""-"")"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox339.Size = sizeProperty
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox339.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox339.Style.Font.Bold = True
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox339.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox339.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo7), ""-"")"
        '
        'TextBox340
        '
        Me.TextBox340.Name = "TextBox340"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox340.Size = sizeProperty
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.Color = System.Drawing.Color.Navy
        Me.TextBox340.Style.Font.Bold = True
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox340.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox340.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo7), ""-"")"
        '
        'TextBox341
        '
        Me.TextBox341.Name = "TextBox341"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox341.Size = sizeProperty
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox341.Style.Color = System.Drawing.Color.Black
        Me.TextBox341.Style.Font.Bold = True
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox341.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox341.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "=TemDadosTotal(SUM(Fields.Total7), ""-"")"
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox342.Size = sizeProperty
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox342.Style.Color = System.Drawing.Color.Green
        Me.TextBox342.Style.Font.Bold = True
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox342.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox342.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo8), ""-"")"
        '
        'TextBox344
        '
        Me.TextBox344.Name = "TextBox344"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox344.Size = sizeProperty
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox344.Style.Font.Bold = True
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox344.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox344.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "=TemDadosTotal(SUM(Fields.SegundoPeriodo8), ""-"")"
        '
        'TextBox345
        '
        Me.TextBox345.Name = "TextBox345"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox345.Size = sizeProperty
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox345.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox345.Style.Color = System.Drawing.Color.Navy
        Me.TextBox345.Style.Font.Bold = True
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox345.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox345.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "=TemDadosTotal(SUM(Fields.TerceiroPeriodo8), ""-"")"
        '
        'TextBox346
        '
        Me.TextBox346.Name = "TextBox346"
        sizeProperty = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox346.Size = sizeProperty
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox346.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox346.Style.Color = System.Drawing.Color.Black
        Me.TextBox346.Style.Font.Bold = True
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox346.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox346.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "=TemDadosTotal(SUM(Fields.Total8), ""-"")"
        '
        'TextBox347
        '
        Me.TextBox347.Name = "TextBox347"
    End Sub
    #End Region
End Class
