Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubSemestral
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox338 = New Telerik.Reporting.TextBox()
        Me.TextBox339 = New Telerik.Reporting.TextBox()
        Me.TextBox340 = New Telerik.Reporting.TextBox()
        Me.TextBox341 = New Telerik.Reporting.TextBox()
        Me.TextBox342 = New Telerik.Reporting.TextBox()
        Me.TextBox343 = New Telerik.Reporting.TextBox()
        Me.TextBox347 = New Telerik.Reporting.TextBox()
        Me.TextBox348 = New Telerik.Reporting.TextBox()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.TextBox350 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.TextBox353 = New Telerik.Reporting.TextBox()
        Me.TextBox357 = New Telerik.Reporting.TextBox()
        Me.TextBox358 = New Telerik.Reporting.TextBox()
        Me.TextBox359 = New Telerik.Reporting.TextBox()
        Me.TextBox360 = New Telerik.Reporting.TextBox()
        Me.TextBox361 = New Telerik.Reporting.TextBox()
        Me.TextBox362 = New Telerik.Reporting.TextBox()
        Me.TextBox363 = New Telerik.Reporting.TextBox()
        Me.TextBox367 = New Telerik.Reporting.TextBox()
        Me.TextBox368 = New Telerik.Reporting.TextBox()
        Me.TextBox369 = New Telerik.Reporting.TextBox()
        Me.TextBox370 = New Telerik.Reporting.TextBox()
        Me.TextBox371 = New Telerik.Reporting.TextBox()
        Me.TextBox372 = New Telerik.Reporting.TextBox()
        Me.TextBox373 = New Telerik.Reporting.TextBox()
        Me.TextBox377 = New Telerik.Reporting.TextBox()
        Me.TextBox378 = New Telerik.Reporting.TextBox()
        Me.TextBox379 = New Telerik.Reporting.TextBox()
        Me.TextBox380 = New Telerik.Reporting.TextBox()
        Me.TextBox381 = New Telerik.Reporting.TextBox()
        Me.TextBox382 = New Telerik.Reporting.TextBox()
        Me.TextBox383 = New Telerik.Reporting.TextBox()
        Me.TextBox387 = New Telerik.Reporting.TextBox()
        Me.TextBox388 = New Telerik.Reporting.TextBox()
        Me.TextBox389 = New Telerik.Reporting.TextBox()
        Me.TextBox390 = New Telerik.Reporting.TextBox()
        Me.TextBox391 = New Telerik.Reporting.TextBox()
        Me.TextBox392 = New Telerik.Reporting.TextBox()
        Me.TextBox393 = New Telerik.Reporting.TextBox()
        Me.TextBox397 = New Telerik.Reporting.TextBox()
        Me.TextBox398 = New Telerik.Reporting.TextBox()
        Me.TextBox399 = New Telerik.Reporting.TextBox()
        Me.TextBox400 = New Telerik.Reporting.TextBox()
        Me.TextBox401 = New Telerik.Reporting.TextBox()
        Me.TextBox402 = New Telerik.Reporting.TextBox()
        Me.TextBox403 = New Telerik.Reporting.TextBox()
        Me.TextBox407 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox346 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox355 = New Telerik.Reporting.TextBox()
        Me.TextBox364 = New Telerik.Reporting.TextBox()
        Me.TextBox366 = New Telerik.Reporting.TextBox()
        Me.TextBox375 = New Telerik.Reporting.TextBox()
        Me.TextBox384 = New Telerik.Reporting.TextBox()
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.TextBox374 = New Telerik.Reporting.TextBox()
        Me.TextBox406 = New Telerik.Reporting.TextBox()
        Me.TextBox411 = New Telerik.Reporting.TextBox()
        Me.TextBox394 = New Telerik.Reporting.TextBox()
        Me.TextBox396 = New Telerik.Reporting.TextBox()
        Me.TextBox409 = New Telerik.Reporting.TextBox()
        Me.TextBox395 = New Telerik.Reporting.TextBox()
        Me.TextBox405 = New Telerik.Reporting.TextBox()
        Me.TextBox408 = New Telerik.Reporting.TextBox()
        Me.TextBox466 = New Telerik.Reporting.TextBox()
        Me.TextBox467 = New Telerik.Reporting.TextBox()
        Me.TextBox468 = New Telerik.Reporting.TextBox()
        Me.TextBox469 = New Telerik.Reporting.TextBox()
        Me.TextBox470 = New Telerik.Reporting.TextBox()
        Me.TextBox471 = New Telerik.Reporting.TextBox()
        Me.TextBox472 = New Telerik.Reporting.TextBox()
        Me.TextBox473 = New Telerik.Reporting.TextBox()
        Me.TextBox474 = New Telerik.Reporting.TextBox()
        Me.TextBox475 = New Telerik.Reporting.TextBox()
        Me.TextBox476 = New Telerik.Reporting.TextBox()
        Me.TextBox477 = New Telerik.Reporting.TextBox()
        Me.TextBox478 = New Telerik.Reporting.TextBox()
        Me.TextBox479 = New Telerik.Reporting.TextBox()
        Me.TextBox480 = New Telerik.Reporting.TextBox()
        Me.TextBox481 = New Telerik.Reporting.TextBox()
        Me.TextBox482 = New Telerik.Reporting.TextBox()
        Me.TextBox483 = New Telerik.Reporting.TextBox()
        Me.TextBox484 = New Telerik.Reporting.TextBox()
        Me.TextBox485 = New Telerik.Reporting.TextBox()
        Me.TextBox486 = New Telerik.Reporting.TextBox()
        Me.TextBox487 = New Telerik.Reporting.TextBox()
        Me.TextBox488 = New Telerik.Reporting.TextBox()
        Me.TextBox489 = New Telerik.Reporting.TextBox()
        Me.TextBox490 = New Telerik.Reporting.TextBox()
        Me.TextBox491 = New Telerik.Reporting.TextBox()
        Me.TextBox492 = New Telerik.Reporting.TextBox()
        Me.TextBox493 = New Telerik.Reporting.TextBox()
        Me.TextBox494 = New Telerik.Reporting.TextBox()
        Me.TextBox495 = New Telerik.Reporting.TextBox()
        Me.TextBox496 = New Telerik.Reporting.TextBox()
        Me.TextBox497 = New Telerik.Reporting.TextBox()
        Me.TextBox498 = New Telerik.Reporting.TextBox()
        Me.TextBox499 = New Telerik.Reporting.TextBox()
        Me.TextBox500 = New Telerik.Reporting.TextBox()
        Me.TextBox501 = New Telerik.Reporting.TextBox()
        Me.TextBox502 = New Telerik.Reporting.TextBox()
        Me.TextBox503 = New Telerik.Reporting.TextBox()
        Me.TextBox504 = New Telerik.Reporting.TextBox()
        Me.TextBox505 = New Telerik.Reporting.TextBox()
        Me.TextBox506 = New Telerik.Reporting.TextBox()
        Me.TextBox507 = New Telerik.Reporting.TextBox()
        Me.TextBox508 = New Telerik.Reporting.TextBox()
        Me.TextBox509 = New Telerik.Reporting.TextBox()
        Me.TextBox510 = New Telerik.Reporting.TextBox()
        Me.TextBox511 = New Telerik.Reporting.TextBox()
        Me.TextBox512 = New Telerik.Reporting.TextBox()
        Me.TextBox513 = New Telerik.Reporting.TextBox()
        Me.TextBox514 = New Telerik.Reporting.TextBox()
        Me.TextBox515 = New Telerik.Reporting.TextBox()
        Me.TextBox516 = New Telerik.Reporting.TextBox()
        Me.TextBox517 = New Telerik.Reporting.TextBox()
        Me.TextBox518 = New Telerik.Reporting.TextBox()
        Me.TextBox519 = New Telerik.Reporting.TextBox()
        Me.TextBox522 = New Telerik.Reporting.TextBox()
        Me.TextBox523 = New Telerik.Reporting.TextBox()
        Me.TextBox524 = New Telerik.Reporting.TextBox()
        Me.TextBox525 = New Telerik.Reporting.TextBox()
        Me.TextBox526 = New Telerik.Reporting.TextBox()
        Me.TextBox527 = New Telerik.Reporting.TextBox()
        Me.TextBox528 = New Telerik.Reporting.TextBox()
        Me.TextBox529 = New Telerik.Reporting.TextBox()
        Me.TextBox530 = New Telerik.Reporting.TextBox()
        Me.TextBox531 = New Telerik.Reporting.TextBox()
        Me.TextBox532 = New Telerik.Reporting.TextBox()
        Me.TextBox533 = New Telerik.Reporting.TextBox()
        Me.TextBox534 = New Telerik.Reporting.TextBox()
        Me.TextBox535 = New Telerik.Reporting.TextBox()
        Me.TextBox536 = New Telerik.Reporting.TextBox()
        Me.TextBox537 = New Telerik.Reporting.TextBox()
        Me.TextBox538 = New Telerik.Reporting.TextBox()
        Me.TextBox539 = New Telerik.Reporting.TextBox()
        Me.TextBox540 = New Telerik.Reporting.TextBox()
        Me.TextBox541 = New Telerik.Reporting.TextBox()
        Me.TextBox542 = New Telerik.Reporting.TextBox()
        Me.TextBox543 = New Telerik.Reporting.TextBox()
        Me.TextBox544 = New Telerik.Reporting.TextBox()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox546 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox550 = New Telerik.Reporting.TextBox()
        Me.TextBox551 = New Telerik.Reporting.TextBox()
        Me.TextBox552 = New Telerik.Reporting.TextBox()
        Me.TextBox553 = New Telerik.Reporting.TextBox()
        Me.TextBox554 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox415 = New Telerik.Reporting.TextBox()
        Me.TextBox416 = New Telerik.Reporting.TextBox()
        Me.TextBox417 = New Telerik.Reporting.TextBox()
        Me.TextBox418 = New Telerik.Reporting.TextBox()
        Me.TextBox419 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.TextBox421 = New Telerik.Reporting.TextBox()
        Me.TextBox422 = New Telerik.Reporting.TextBox()
        Me.TextBox423 = New Telerik.Reporting.TextBox()
        Me.TextBox424 = New Telerik.Reporting.TextBox()
        Me.TextBox425 = New Telerik.Reporting.TextBox()
        Me.TextBox426 = New Telerik.Reporting.TextBox()
        Me.TextBox427 = New Telerik.Reporting.TextBox()
        Me.TextBox428 = New Telerik.Reporting.TextBox()
        Me.TextBox429 = New Telerik.Reporting.TextBox()
        Me.TextBox430 = New Telerik.Reporting.TextBox()
        Me.TextBox431 = New Telerik.Reporting.TextBox()
        Me.TextBox432 = New Telerik.Reporting.TextBox()
        Me.TextBox433 = New Telerik.Reporting.TextBox()
        Me.TextBox434 = New Telerik.Reporting.TextBox()
        Me.TextBox435 = New Telerik.Reporting.TextBox()
        Me.TextBox436 = New Telerik.Reporting.TextBox()
        Me.TextBox437 = New Telerik.Reporting.TextBox()
        Me.TextBox438 = New Telerik.Reporting.TextBox()
        Me.TextBox439 = New Telerik.Reporting.TextBox()
        Me.TextBox440 = New Telerik.Reporting.TextBox()
        Me.TextBox441 = New Telerik.Reporting.TextBox()
        Me.TextBox442 = New Telerik.Reporting.TextBox()
        Me.TextBox443 = New Telerik.Reporting.TextBox()
        Me.TextBox444 = New Telerik.Reporting.TextBox()
        Me.TextBox445 = New Telerik.Reporting.TextBox()
        Me.TextBox446 = New Telerik.Reporting.TextBox()
        Me.TextBox447 = New Telerik.Reporting.TextBox()
        Me.TextBox448 = New Telerik.Reporting.TextBox()
        Me.TextBox449 = New Telerik.Reporting.TextBox()
        Me.TextBox450 = New Telerik.Reporting.TextBox()
        Me.TextBox451 = New Telerik.Reporting.TextBox()
        Me.TextBox452 = New Telerik.Reporting.TextBox()
        Me.TextBox453 = New Telerik.Reporting.TextBox()
        Me.TextBox454 = New Telerik.Reporting.TextBox()
        Me.TextBox455 = New Telerik.Reporting.TextBox()
        Me.TextBox456 = New Telerik.Reporting.TextBox()
        Me.TextBox457 = New Telerik.Reporting.TextBox()
        Me.TextBox458 = New Telerik.Reporting.TextBox()
        Me.TextBox459 = New Telerik.Reporting.TextBox()
        Me.TextBox460 = New Telerik.Reporting.TextBox()
        Me.TextBox461 = New Telerik.Reporting.TextBox()
        Me.TextBox462 = New Telerik.Reporting.TextBox()
        Me.TextBox463 = New Telerik.Reporting.TextBox()
        Me.TextBox464 = New Telerik.Reporting.TextBox()
        Me.TextBox465 = New Telerik.Reporting.TextBox()
        Me.TextBox414 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox345 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox344 = New Telerik.Reporting.TextBox()
        Me.TextBox354 = New Telerik.Reporting.TextBox()
        Me.TextBox385 = New Telerik.Reporting.TextBox()
        Me.TextBox365 = New Telerik.Reporting.TextBox()
        Me.TextBox376 = New Telerik.Reporting.TextBox()
        Me.TextBox386 = New Telerik.Reporting.TextBox()
        Me.TextBox412 = New Telerik.Reporting.TextBox()
        Me.TextBox404 = New Telerik.Reporting.TextBox()
        Me.TextBox410 = New Telerik.Reporting.TextBox()
        Me.TextBox413 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4978346824645996R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox133.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox133.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox133.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "N.º Matric."
        '
        'TextBox134
        '
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.519996643066406R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox134.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox134.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox134.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "Nome"
        '
        'TextBox135
        '
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox135.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox135.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox135.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "C"
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox136.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox136.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox136.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "P"
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox137.Style.Color = System.Drawing.Color.Navy
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "1ºS"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox138.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox138.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "C"
        '
        'TextBox139
        '
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox139.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox139.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox139.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox139.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox139.Style.Color = System.Drawing.Color.Navy
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "P"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox140.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox140.Style.Color = System.Drawing.Color.Navy
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "2ºS"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799997091293335R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox146.Style.Color = System.Drawing.Color.Navy
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "=Fields.Disciplina1"
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox338.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox338.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox338.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox338.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox338.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox338.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox338.Style.Color = System.Drawing.Color.Navy
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "C"
        '
        'TextBox339
        '
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox339.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox339.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox339.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox339.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox339.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox339.Style.Color = System.Drawing.Color.Navy
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "P"
        '
        'TextBox340
        '
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox340.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox340.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox340.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox340.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox340.Style.Color = System.Drawing.Color.Navy
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "1ºS"
        '
        'TextBox341
        '
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox341.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox341.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox341.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox341.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox341.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox341.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox341.Style.Color = System.Drawing.Color.Navy
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "C"
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox342.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox342.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox342.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox342.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox342.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox342.Style.Color = System.Drawing.Color.Navy
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "P"
        '
        'TextBox343
        '
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399997353553772R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox343.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox343.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox343.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox343.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox343.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox343.Style.Color = System.Drawing.Color.Navy
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.Value = "2ºS"
        '
        'TextBox347
        '
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6799997091293335R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox347.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox347.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox347.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox347.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox347.Style.Color = System.Drawing.Color.Navy
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "=Fields.Disciplina2"
        '
        'TextBox348
        '
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox348.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox348.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox348.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox348.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox348.Style.Color = System.Drawing.Color.Navy
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "C"
        '
        'TextBox349
        '
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox349.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox349.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox349.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox349.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox349.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox349.Style.Color = System.Drawing.Color.Navy
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "P"
        '
        'TextBox350
        '
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8397984504699707R), Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R))
        Me.TextBox350.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox350.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox350.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox350.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox350.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox350.Style.Color = System.Drawing.Color.Navy
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "1ºS"
        '
        'TextBox351
        '
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox351.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox351.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox351.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox351.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox351.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox351.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox351.Style.Color = System.Drawing.Color.Navy
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "C"
        '
        'TextBox352
        '
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox352.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox352.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox352.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox352.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox352.Style.Color = System.Drawing.Color.Navy
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "P"
        '
        'TextBox353
        '
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400005102157593R), Telerik.Reporting.Drawing.Unit.Cm(0.3002002537250519R))
        Me.TextBox353.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox353.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox353.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox353.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox353.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox353.Style.Color = System.Drawing.Color.Navy
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "2ºS"
        '
        'TextBox357
        '
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6800004243850708R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox357.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox357.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox357.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox357.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox357.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox357.Style.Color = System.Drawing.Color.Navy
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox357.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "=Fields.Disciplina3"
        '
        'TextBox358
        '
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.42000019550323486R), Telerik.Reporting.Drawing.Unit.Cm(0.5004004240036011R))
        Me.TextBox358.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox358.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox358.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox358.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
    End Sub

End Class
End Namespace
