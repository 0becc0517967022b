Partial Class P37
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "=TemDados(Fields.TerceiroPeriodo1)"
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "=TemDados(Fields.Total1)"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "=TemDados(Fields.TerceiroPeriodo2)"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "=TemDados(Fields.Total2)"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=TemDados(Fields.TerceiroPeriodo3)"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "=TemDados(Fields.Total3)"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "=TemDados(Fields.TerceiroPeriodo4)"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "=TemDados(Fields.Total4)"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "=TemDados(Fields.TerceiroPeriodo5)"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=TemDados(Fields.Total5)"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "=TemDados(Fields.TerceiroPeriodo6)"
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox42.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=TemDados(Fields.Total6)"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "=TemDados(Fields.TerceiroPeriodo7)"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "=TemDados(Fields.Total7)"
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "=TemDados(Fields.TerceiroPeriodo8)"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "=TemDados(Fields.Total8)"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "=TemDados(Fields.TerceiroPeriodo9)"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox78.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "=TemDados(Fields.Total9)"
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "=TemDados(Fields.TerceiroPeriodo10)"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "=TemDados(Fields.Total10)"
        '
        'TextBox273
        '
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox273.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "=TemDados(Fields.T_Faltas_1P)"
        '
        'TextBox274
        '
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox274.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "=TemDados(Fields.T_Faltas_2P)"
        '
        'TextBox275
        '
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox275.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "=TemDados(Fields.T_Faltas_3P)"
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858888030052185R), Telerik.Reporting.Drawing.Unit.Cm(0.6116594076156616R))
        Me.TextBox307.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox307.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox307.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox307.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "=TemDados(Fields.Total)"
        '
        'TextBox386
        '
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox386.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox386.Style.Font.Bold = True
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "Total"
        '
        'TextBox384
        '
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox384.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox384.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox384.Style.Font.Bold = True
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox384.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "=TemDadosTotal(SUM(Fields.PrimeiroPeriodo1), ""-"")"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Font.Bold = True
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox385
        '
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858888030052185R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox385.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox385.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox385.Style.Font.Bold = True
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox385.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = ""
    End Sub
End Class
