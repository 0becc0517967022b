Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox453 = New Telerik.Reporting.TextBox()
        Me.TextBox454 = New Telerik.Reporting.TextBox()
        Me.TextBox455 = New Telerik.Reporting.TextBox()
        Me.TextBox456 = New Telerik.Reporting.TextBox()
        Me.TextBox457 = New Telerik.Reporting.TextBox()
        Me.TextBox458 = New Telerik.Reporting.TextBox()
        Me.TextBox459 = New Telerik.Reporting.TextBox()
        Me.TextBox463 = New Telerik.Reporting.TextBox()
        Me.TextBox460 = New Telerik.Reporting.TextBox()
        Me.TextBox387 = New Telerik.Reporting.TextBox()
        Me.TextBox388 = New Telerik.Reporting.TextBox()
        Me.TextBox389 = New Telerik.Reporting.TextBox()
        Me.TextBox390 = New Telerik.Reporting.TextBox()
        Me.TextBox391 = New Telerik.Reporting.TextBox()
        Me.TextBox392 = New Telerik.Reporting.TextBox()
        Me.TextBox393 = New Telerik.Reporting.TextBox()
        Me.TextBox395 = New Telerik.Reporting.TextBox()
        Me.TextBox396 = New Telerik.Reporting.TextBox()
        Me.TextBox397 = New Telerik.Reporting.TextBox()
        Me.TextBox398 = New Telerik.Reporting.TextBox()
        Me.TextBox399 = New Telerik.Reporting.TextBox()
        Me.TextBox400 = New Telerik.Reporting.TextBox()
        Me.TextBox401 = New Telerik.Reporting.TextBox()
        Me.TextBox403 = New Telerik.Reporting.TextBox()
        Me.TextBox404 = New Telerik.Reporting.TextBox()
        Me.TextBox405 = New Telerik.Reporting.TextBox()
        Me.TextBox406 = New Telerik.Reporting.TextBox()
        Me.TextBox407 = New Telerik.Reporting.TextBox()
        Me.TextBox408 = New Telerik.Reporting.TextBox()
        Me.TextBox409 = New Telerik.Reporting.TextBox()
        Me.TextBox411 = New Telerik.Reporting.TextBox()
        Me.TextBox412 = New Telerik.Reporting.TextBox()
        Me.TextBox413 = New Telerik.Reporting.TextBox()
        Me.TextBox414 = New Telerik.Reporting.TextBox()
        Me.TextBox415 = New Telerik.Reporting.TextBox()
        Me.TextBox416 = New Telerik.Reporting.TextBox()
        Me.TextBox417 = New Telerik.Reporting.TextBox()
        Me.TextBox419 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.TextBox421 = New Telerik.Reporting.TextBox()
        Me.TextBox422 = New Telerik.Reporting.TextBox()
        Me.TextBox423 = New Telerik.Reporting.TextBox()
        Me.TextBox424 = New Telerik.Reporting.TextBox()
        Me.TextBox425 = New Telerik.Reporting.TextBox()
        Me.TextBox427 = New Telerik.Reporting.TextBox()
        Me.TextBox428 = New Telerik.Reporting.TextBox()
        Me.TextBox429 = New Telerik.Reporting.TextBox()
        Me.TextBox430 = New Telerik.Reporting.TextBox()
        Me.TextBox431 = New Telerik.Reporting.TextBox()
        Me.TextBox432 = New Telerik.Reporting.TextBox()
        Me.TextBox433 = New Telerik.Reporting.TextBox()
        Me.TextBox435 = New Telerik.Reporting.TextBox()
        Me.TextBox436 = New Telerik.Reporting.TextBox()
        Me.TextBox437 = New Telerik.Reporting.TextBox()
        Me.TextBox439 = New Telerik.Reporting.TextBox()
        Me.TextBox440 = New Telerik.Reporting.TextBox()
        Me.TextBox441 = New Telerik.Reporting.TextBox()
        Me.TextBox442 = New Telerik.Reporting.TextBox()
        Me.TextBox444 = New Telerik.Reporting.TextBox()
        Me.TextBox445 = New Telerik.Reporting.TextBox()
        Me.TextBox381 = New Telerik.Reporting.TextBox()
        Me.TextBox382 = New Telerik.Reporting.TextBox()
        Me.TextBox385 = New Telerik.Reporting.TextBox()
        Me.TextBox386 = New Telerik.Reporting.TextBox()
        Me.TextBox402 = New Telerik.Reporting.TextBox()
        Me.TextBox380 = New Telerik.Reporting.TextBox()
        Me.TextBox384 = New Telerik.Reporting.TextBox()
        Me.TextBox446 = New Telerik.Reporting.TextBox()
        Me.TextBox447 = New Telerik.Reporting.TextBox()
        Me.TextBox448 = New Telerik.Reporting.TextBox()
        Me.grpFooterFinalPAT = New Telerik.Reporting.GroupFooterSection()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.TextBox232 = New Telerik.Reporting.TextBox()
        Me.TextBox337 = New Telerik.Reporting.TextBox()
        Me.TextBox383 = New Telerik.Reporting.TextBox()
        Me.TextBox443 = New Telerik.Reporting.TextBox()
        Me.TextBox449 = New Telerik.Reporting.TextBox()
        Me.TextBox450 = New Telerik.Reporting.TextBox()
        Me.TextBox451 = New Telerik.Reporting.TextBox()
        Me.TextBox452 = New Telerik.Reporting.TextBox()
        Me.TextBox461 = New Telerik.Reporting.TextBox()
        Me.grpHeaderFinalPAT = New Telerik.Reporting.GroupHeaderSection()
        Me.TableS015SemAL = New Telerik.Reporting.Table()
        Me.TextBox340 = New Telerik.Reporting.TextBox()
        Me.TextBox341 = New Telerik.Reporting.TextBox()
        Me.TextBox342 = New Telerik.Reporting.TextBox()
        Me.TextBox343 = New Telerik.Reporting.TextBox()
        Me.TextBox344 = New Telerik.Reporting.TextBox()
        Me.TextBox345 = New Telerik.Reporting.TextBox()
        Me.TextBox346 = New Telerik.Reporting.TextBox()
        Me.TextBox347 = New Telerik.Reporting.TextBox()
        Me.TextBox348 = New Telerik.Reporting.TextBox()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.TextBox350 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.TextBox353 = New Telerik.Reporting.TextBox()
        Me.TextBox354 = New Telerik.Reporting.TextBox()
        Me.TextBox355 = New Telerik.Reporting.TextBox()
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.TextBox357 = New Telerik.Reporting.TextBox()
        Me.TextBox358 = New Telerik.Reporting.TextBox()
        Me.TextBox359 = New Telerik.Reporting.TextBox()
        Me.TextBox360 = New Telerik.Reporting.TextBox()
        Me.TextBox361 = New Telerik.Reporting.TextBox()
        Me.TextBox362 = New Telerik.Reporting.TextBox()
        Me.TextBox363 = New Telerik.Reporting.TextBox()
        Me.TextBox364 = New Telerik.Reporting.TextBox()
        Me.TextBox365 = New Telerik.Reporting.TextBox()
        Me.TextBox366 = New Telerik.Reporting.TextBox()
        Me.TextBox367 = New Telerik.Reporting.TextBox()
        Me.TextBox368 = New Telerik.Reporting.TextBox()
        Me.TextBox369 = New Telerik.Reporting.TextBox()
        Me.TextBox370 = New Telerik.Reporting.TextBox()
        Me.TextBox371 = New Telerik.Reporting.TextBox()
        Me.TextBox372 = New Telerik.Reporting.TextBox()
        Me.TextBox373 = New Telerik.Reporting.TextBox()
        Me.TextBox374 = New Telerik.Reporting.TextBox()
        Me.TextBox375 = New Telerik.Reporting.TextBox()
        Me.TextBox376 = New Telerik.Reporting.TextBox()
        Me.TextBox377 = New Telerik.Reporting.TextBox()
        Me.TextBox378 = New Telerik.Reporting.TextBox()
        Me.TextBox379 = New Telerik.Reporting.TextBox()
        Me.TextBox410 = New Telerik.Reporting.TextBox()
        Me.TextBox418 = New Telerik.Reporting.TextBox()
        Me.TextBox434 = New Telerik.Reporting.TextBox()
        Me.TextBox426 = New Telerik.Reporting.TextBox()
        Me.TextBox394 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox453
        '
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8900003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox453.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox453.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox453.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox453.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox453.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox453.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox453.Style.Color = System.Drawing.Color.Navy
        Me.TextBox453.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox453.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox453.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox453.Value = ""
        '
        'TextBox454
        '
        Me.TextBox454.Multiline = False
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2021267414093018R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox454.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox454.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox454.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox454.Style.Color = System.Drawing.Color.Navy
        Me.TextBox454.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox454.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox454.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox454.Value = "= Fields.Disc1doCabecalho"
        '
        'TextBox455
        '
        Me.TextBox455.Multiline = False
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2023348808288574R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox455.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox455.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox455.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox455.Style.Color = System.Drawing.Color.Navy
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox455.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "= Fields.Disc2doCabecalho"
        '
        'TextBox456
        '
        Me.TextBox456.Multiline = False
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1890194416046143R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox456.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox456.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox456.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox456.Style.Color = System.Drawing.Color.Navy
        Me.TextBox456.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox456.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox456.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox456.StyleName = ""
        Me.TextBox456.Value = "= Fields.Disc3doCabecalho"
        '
        'TextBox457
        '
        Me.TextBox457.Multiline = False
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.202303171157837R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox457.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox457.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox457.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox457.Style.Color = System.Drawing.Color.Navy
        Me.TextBox457.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox457.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox457.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox457.StyleName = ""
        Me.TextBox457.Value = "= Fields.Disc4doCabecalho"
        '
        'TextBox458
        '
        Me.TextBox458.Multiline = False
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2023062705993652R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox458.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox458.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox458.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox458.Style.Color = System.Drawing.Color.Navy
        Me.TextBox458.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox458.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox458.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox458.StyleName = ""
        Me.TextBox458.Value = "= Fields.Disc5doCabecalho"
        '
        'TextBox459
        '
        Me.TextBox459.Multiline = False
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1758170127868652R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox459.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox459.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox459.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox459.Style.Color = System.Drawing.Color.Navy
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox459.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.StyleName = ""
        Me.TextBox459.Value = "= Fields.Disc6doCabecalho"
        '
        'TextBox463
        '
        Me.TextBox463.Multiline = False
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2155046463012695R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox463.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox463.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox463.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox463.Style.Color = System.Drawing.Color.Navy
        Me.TextBox463.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox463.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox463.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox463.StyleName = ""
        Me.TextBox463.Value = "= Fields.Disc7doCabecalho"
        '
        'TextBox460
        '
        Me.TextBox460.Multiline = False
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1890461444854736R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox460.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox460.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox460.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox460.Style.Color = System.Drawing.Color.Navy
        Me.TextBox460.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox460.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox460.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox460.StyleName = ""
        Me.TextBox460.Value = "= Fields.Disc8doCabecalho"
        '
        'TextBox387
        '
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9499995112419128R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox387.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox387.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox387.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox387.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox387.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox387.Style.Color = System.Drawing.Color.Navy
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox387.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox387.Value = "Nº Matric."
        '
        'TextBox388
        '
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8937506675720215R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox388.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox388.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox388.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox388.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox388.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox388.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox388.Style.Color = System.Drawing.Color.Navy
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox388.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox388.Value = "Nome"
        '
        'TextBox389
        '
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox389.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox389.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox389.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox389.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox389.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox389.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox389.Style.Color = System.Drawing.Color.Navy
        Me.TextBox389.Style.Font.Bold = False
        Me.TextBox389.Style.Font.Name = "Arial"
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox389.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox389.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = "FJ"
        '
        'TextBox390
        '
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox390.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox390.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox390.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox390.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox390.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox390.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox390.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox390.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox390.Style.Color = System.Drawing.Color.Navy
        Me.TextBox390.Style.Font.Bold = False
        Me.TextBox390.Style.Font.Name = "Arial"
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox390.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox390.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "FI"
        '
        'TextBox391
        '
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox391.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox391.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox391.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox391.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox391.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox391.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox391.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox391.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox391.Style.Color = System.Drawing.Color.Navy
        Me.TextBox391.Style.Font.Bold = True
        Me.TextBox391.Style.Font.Name = "Arial"
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox391.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox391.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox391.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox391.Value = "CF"
        '
        'TextBox392
        '
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox392.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox392.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox392.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox392.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox392.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox392.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox392.Style.Color = System.Drawing.Color.Navy
        Me.TextBox392.Style.Font.Bold = True
        Me.TextBox392.Style.Font.Name = "Arial"
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox392.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox392.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox392.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox392.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox392.Value = "CIF"
        '
        'TextBox393
        '
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox393.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox393.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox393.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox393.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox393.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox393.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox393.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox393.Style.Color = System.Drawing.Color.Navy
        Me.TextBox393.Style.Font.Bold = True
        Me.TextBox393.Style.Font.Name = "Arial"
        Me.TextBox393.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox393.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox393.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox393.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox393.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox393.Value = "AV"
        '
        'TextBox395
        '
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox395.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox395.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox395.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox395.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox395.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox395.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox395.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox395.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox395.Style.Color = System.Drawing.Color.Navy
        Me.TextBox395.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox395.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox395.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox395.Value = "= Fields.Disc1"
        '
        'TextBox396
        '
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox396.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox396.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox396.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox396.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox396.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox396.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox396.Style.Color = System.Drawing.Color.Navy
        Me.TextBox396.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox396.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox396.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox396.Value = "= Fields.TipoFormacao1"
        '
        'TextBox397
        '
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox397.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox397.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox397.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox397.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox397.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox397.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox397.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox397.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox397.Style.Color = System.Drawing.Color.Navy
        Me.TextBox397.Style.Font.Bold = False
        Me.TextBox397.Style.Font.Name = "Arial"
        Me.TextBox397.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox397.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox397.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox397.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox397.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox397.Value = "FJ"
        '
        'TextBox398
        '
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox398.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox398.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox398.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox398.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox398.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox398.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox398.Style.Color = System.Drawing.Color.Navy
        Me.TextBox398.Style.Font.Bold = False
        Me.TextBox398.Style.Font.Name = "Arial"
        Me.TextBox398.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox398.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox398.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox398.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox398.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox398.Value = "FI"
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox399.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox399.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox399.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox399.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox399.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox399.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox399.Style.Color = System.Drawing.Color.Navy
        Me.TextBox399.Style.Font.Bold = True
        Me.TextBox399.Style.Font.Name = "Arial"
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox399.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox399.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox399.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "CF"
        '
        'TextBox400
        '
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox400.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox400.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox400.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox400.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox400.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox400.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox400.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox400.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox400.Style.Color = System.Drawing.Color.Navy
        Me.TextBox400.Style.Font.Bold = True
        Me.TextBox400.Style.Font.Name = "Arial"
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox400.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox400.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox400.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.Value = "CIF"
        '
        'TextBox401
        '
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox401.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox401.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox401.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox401.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox401.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox401.Style.Color = System.Drawing.Color.Navy
        Me.TextBox401.Style.Font.Bold = True
        Me.TextBox401.Style.Font.Name = "Arial"
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox401.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox401.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox401.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.Value = "AV"
        '
        'TextBox403
        '
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox403.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox403.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox403.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox403.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox403.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox403.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox403.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox403.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox403.Style.Color = System.Drawing.Color.Navy
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox403.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.Value = "= Fields.Disc2"
        '
        'TextBox404
        '
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox404.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox404.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox404.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox404.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox404.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox404.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox404.Style.Color = System.Drawing.Color.Navy
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox404.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox404.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox404.Value = "= Fields.TipoFormacao2"
        '
        'TextBox405
        '
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox405.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox405.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox405.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox405.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox405.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox405.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox405.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox405.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox405.Style.Color = System.Drawing.Color.Navy
        Me.TextBox405.Style.Font.Bold = False
        Me.TextBox405.Style.Font.Name = "Arial"
        Me.TextBox405.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox405.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox405.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox405.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox405.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox405.Value = "FJ"
        '
        'TextBox406
        '
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox406.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox406.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
