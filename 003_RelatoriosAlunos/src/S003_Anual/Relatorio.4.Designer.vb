Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim group41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        '
        'TextBox264
        '
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox264.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "3ºT"
        '
        'TextBox282
        '
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox282.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox282.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox282.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox282.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox282.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox282.Style.Color = System.Drawing.Color.Navy
        Me.TextBox282.Style.Font.Name = "Arial"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox282.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox282.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "4ºT"
        '
        'TextBox265
        '
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox265.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox265.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox265.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox265.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox265.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox265.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox265.Style.Color = System.Drawing.Color.Navy
        Me.TextBox265.Style.Font.Name = "Arial"
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox265.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "CIF"
        '
        'TextBox266
        '
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox266.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox266.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox266.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox266.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox266.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox266.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox266.Style.Color = System.Drawing.Color.Navy
        Me.TextBox266.Style.Font.Name = "Arial"
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox266.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox266.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "CF"
        '
        'TextBox267
        '
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6944937705993652R), Telerik.Reporting.Drawing.Unit.Cm(0.43229159712791443R))
        Me.TextBox267.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox267.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox267.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox267.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox267.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox267.Style.Color = System.Drawing.Color.Navy
        Me.TextBox267.Style.Font.Name = "Arial"
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "= Fields.Disc5"
        '
        'TextBox268
        '
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox268.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox268.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox268.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox268.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox268.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox268.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox268.Style.Color = System.Drawing.Color.Navy
        Me.TextBox268.Style.Font.Name = "Arial"
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox268.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox268.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "1ºT"
        '
        'TextBox269
        '
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox269.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox269.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox269.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox269.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox269.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox269.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox269.Style.Color = System.Drawing.Color.Navy
        Me.TextBox269.Style.Font.Name = "Arial"
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox269.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox269.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "2ºT"
        '
        'TextBox270
        '
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox270.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox270.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox270.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox270.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox270.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox270.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox270.Style.Color = System.Drawing.Color.Navy
        Me.TextBox270.Style.Font.Name = "Arial"
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox270.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox270.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "3ºT"
        '
        'TextBox226
        '
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44891560077667236R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox226.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox226.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox226.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox226.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox226.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox226.Style.Color = System.Drawing.Color.Navy
        Me.TextBox226.Style.Font.Name = "Arial"
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox226.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "4ºT"
        '
        'TextBox271
        '
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox271.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox271.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox271.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox271.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox271.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox271.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox271.Style.Color = System.Drawing.Color.Navy
        Me.TextBox271.Style.Font.Name = "Arial"
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox271.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox271.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "CIF"
        '
        'TextBox272
        '
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.40583333373069763R))
        Me.TextBox272.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox272.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox272.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox272.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox272.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox272.Style.BorderStyle.Top = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Name = "Arial"
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox272.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox272.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "CF"
        '
        'TextBox273
        '
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6944937705993652R), Telerik.Reporting.Drawing.Unit.Cm(0.43229159712791443R))
        Me.TextBox273.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox273.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox273.Style.BorderStyle.Default = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox273.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox273.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox273.Style.Color = System.Drawing.Color.Navy
        Me.TextBox273.Style.Font.Name = "Arial"
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.Disc6"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0978987216949463R), Telerik.Reporting.Drawing.Unit.Cm(0.8381249308586121R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox286.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox286.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox286.Style.BorderStyle.Right = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox286.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Name = "Arial"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "Averbamentos"
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9588700532913208R), Telerik.Reporting.Drawing.Unit.Cm(0.8381249308586121R))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Right = System.Drawing.Color.LightGray
        Me.TextBox287.Style.BorderStyle.Bottom = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox287.Style.BorderStyle.Left = CType(4, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox287.Style.BorderStyle.Right = CType(1, Telerik.Reporting.Drawing.BorderType)
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Name = "Arial"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "Nº Proc."
        '
        'groupHeaderClassico
        '
        Me.groupHeaderClassico.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2400000095367432R)
        Me.groupHeaderClassico.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableClassica})
        Me.groupHeaderClassico.KeepTogether = False
        Me.groupHeaderClassico.Name = "groupHeaderClassico"
        Me.groupHeaderClassico.Style.Visible = False
        '
        'TableClassica
        '
        Me.TableClassica.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.789657592773438R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(55.40317153930664R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4913434982299805R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(20.979881286621094R)))
        Me.TableClassica.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.589129447937012R)))
        Me.TableClassica.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R)))
        Me.TableClassica.Body.SetCellContent(0, 0, Me.TextBox138)
        Me.TableClassica.Body.SetCellContent(0, 1, Me.TextBox140)
        Me.TableClassica.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.TableClassica.Body.SetCellContent(0, 42, Me.TextBox227)
        Me.TableClassica.Body.SetCellContent(0, 43, Me.TextBox231)
        Me.TableClassica.Body.SetCellContent(0, 3, Me.TextBox4)
        Me.TableClassica.Body.SetCellContent(0, 4, Me.TextBox5)
        Me.TableClassica.Body.SetCellContent(0, 5, Me.TextBox6)
        Me.TableClassica.Body.SetCellContent(0, 6, Me.TextBox7)
        Me.TableClassica.Body.SetCellContent(0, 7, Me.TextBox122)
        Me.TableClassica.Body.SetCellContent(0, 8, Me.TextBox113)
        Me.TableClassica.Body.SetCellContent(0, 9, Me.TextBox114)
        Me.TableClassica.Body.SetCellContent(0, 10, Me.TextBox115)
        Me.TableClassica.Body.SetCellContent(0, 11, Me.TextBox116)
        Me.TableClassica.Body.SetCellContent(0, 12, Me.TextBox117)
        Me.TableClassica.Body.SetCellContent(0, 13, Me.TextBox123)
        Me.TableClassica.Body.SetCellContent(0, 14, Me.TextBox124)
        Me.TableClassica.Body.SetCellContent(0, 15, Me.TextBox125)
        Me.TableClassica.Body.SetCellContent(0, 16, Me.TextBox131)
        Me.TableClassica.Body.SetCellContent(0, 17, Me.TextBox153)
        Me.TableClassica.Body.SetCellContent(0, 18, Me.TextBox158)
        Me.TableClassica.Body.SetCellContent(0, 19, Me.TextBox162)
        Me.TableClassica.Body.SetCellContent(0, 20, Me.TextBox163)
        Me.TableClassica.Body.SetCellContent(0, 21, Me.TextBox164)
        Me.TableClassica.Body.SetCellContent(0, 22, Me.TextBox166)
        Me.TableClassica.Body.SetCellContent(0, 23, Me.TextBox40)
        Me.TableClassica.Body.SetCellContent(0, 24, Me.TextBox14)
        Me.TableClassica.Body.SetCellContent(0, 25, Me.TextBox24)
        Me.TableClassica.Body.SetCellContent(0, 26, Me.TextBox39)
        Me.TableClassica.Body.SetCellContent(0, 27, Me.TextBox41)
        Me.TableClassica.Body.SetCellContent(0, 28, Me.TextBox45)
        Me.TableClassica.Body.SetCellContent(0, 29, Me.TextBox47)
        Me.TableClassica.Body.SetCellContent(0, 30, Me.TextBox48)
        Me.TableClassica.Body.SetCellContent(0, 31, Me.TextBox49)
        Me.TableClassica.Body.SetCellContent(0, 32, Me.TextBox51)
        Me.TableClassica.Body.SetCellContent(0, 33, Me.TextBox55)
        Me.TableClassica.Body.SetCellContent(0, 34, Me.TextBox56)
        Me.TableClassica.Body.SetCellContent(0, 35, Me.TextBox99)
        Me.TableClassica.Body.SetCellContent(0, 36, Me.TextBox101)
        Me.TableClassica.Body.SetCellContent(0, 37, Me.TextBox102)
        Me.TableClassica.Body.SetCellContent(0, 38, Me.TextBox60)
        Me.TableClassica.Body.SetCellContent(0, 39, Me.TextBox63)
        Me.TableClassica.Body.SetCellContent(0, 40, Me.TextBox66)
        Me.TableClassica.Body.SetCellContent(0, 41, Me.TextBox69)
        group41.Name = "group41"
        group41.ReportItem = Me.TextBox18
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox17
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox20
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox30
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox31
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox32
        group13.Name = "group13"
        group13.ReportItem = Me.TextBox33
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group3)
        group2.ChildGroups.Add(group7)
        group2.ChildGroups.Add(group10)
        group2.ChildGroups.Add(group13)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox12
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox8
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox9
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox11
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox146
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox15
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group9)
        group1.ChildGroups.Add(group14)
        group1.ChildGroups.Add(group18)
        group1.ChildGroups.Add(group22)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox139
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox16
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox22
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox25
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox157
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox26
        group8.ChildGroups.Add(group11)
        group8.ChildGroups.Add(group17)
        group8.ChildGroups.Add(group23)
        group8.ChildGroups.Add(group27)
        group8.ChildGroups.Add(group31)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox154
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox27
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox28
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox29
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox172
        group40.Name = "group40"
        group40.ReportItem = Me.TextBox34
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group26)
        group15.ChildGroups.Add(group32)
        group15.ChildGroups.Add(group36)
        group15.ChildGroups.Add(group40)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox176
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox35
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox57
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox58
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox84
        group49.Name = "group49"
        group49.ReportItem = Me.TextBox59
        group24.ChildGroups.Add(group30)
        group24.ChildGroups.Add(group38)
        group24.ChildGroups.Add(group42)
        group24.ChildGroups.Add(group46)
        group24.ChildGroups.Add(group49)
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox36
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox43
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox13
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox23
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox42
        group70.Name = "group70"
        group70.ReportItem = Me.TextBox38
        group57.ChildGroups.Add(group58)
        group57.ChildGroups.Add(group61)
        group57.ChildGroups.Add(group64)
        group57.ChildGroups.Add(group67)
        group57.ChildGroups.Add(group70)
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox10
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox44
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox46
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox52
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox85
        group91.Name = "group91"
        group91.ReportItem = Me.TextBox53
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group82)
        group78.ChildGroups.Add(group85)
        group78.ChildGroups.Add(group88)
        group78.ChildGroups.Add(group91)
        group78.Name = "group78"
        group78.ReportItem = Me.TextBox37
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox73
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox54
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox62
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox65
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox68
        group.ChildGroups.Add(group6)
        group.ChildGroups.Add(group16)
        group.ChildGroups.Add(group21)
        group.ChildGroups.Add(group28)
        group.ChildGroups.Add(group33)
        group.Name = "group"
        group.ReportItem = Me.TextBox61
        group39.Name = "group39"
        group39.ReportItem = Me.TextBox19
        group45.Name = "group45"
        group45.ReportItem = Me.TextBox21
        Me.TableClassica.ColumnGroups.Add(group41)
        Me.TableClassica.ColumnGroups.Add(group35)
        Me.TableClassica.ColumnGroups.Add(group2)
        Me.TableClassica.ColumnGroups.Add(group1)
        Me.TableClassica.ColumnGroups.Add(group8)
        Me.TableClassica.ColumnGroups.Add(group15)
        Me.TableClassica.ColumnGroups.Add(group24)
        Me.TableClassica.ColumnGroups.Add(group57)
        Me.TableClassica.ColumnGroups.Add(group78)
        Me.TableClassica.ColumnGroups.Add(group)
        Me.TableClassica.ColumnGroups.Add(group39)
        Me.TableClassica.ColumnGroups.Add(group45)
        Me.TableClassica.ColumnHeadersPrintOnEveryPage = True

    End Sub

End Class
End Namespace
