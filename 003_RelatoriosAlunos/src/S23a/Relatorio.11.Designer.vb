Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart13()
        '
        'TextBox348
        '
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox348.Style.Font.Bold = True
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox348.Value = "11º Ano"
        '
        'TextBox349
        '
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.913405418395996R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.920000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox349.Style.Font.Bold = False
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox349.Value = "(Ano Letivo {Fields.AnoLetivo11})"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174257278442383R), Telerik.Reporting.Drawing.Unit.Cm(0.2997990548610687R))
        Me.TextBox351.Style.Font.Bold = False
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox351.Value = "Entidade de acolhimento"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3589484691619873R), Telerik.Reporting.Drawing.Unit.Cm(0.2997990548610687R))
        Me.TextBox352.Style.Font.Bold = False
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox352.Value = "= Fields.Entidade11"
        '
        'TextBox353
        '
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999783635139465R), Telerik.Reporting.Drawing.Unit.Cm(2.099998712539673R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.17425799369812R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox353.Style.Font.Bold = False
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox353.Value = "Horas realizadas (NH1)"
        '
        'TextBox354
        '
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(2.400197982788086R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox354.Style.Font.Bold = False
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox354.Value = "Classificação externa (CE)"
        '
        'TextBox355
        '
        Me.TextBox355.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006R), Telerik.Reporting.Drawing.Unit.Cm(2.70039701461792R))
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox355.Style.Font.Bold = False
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox355.Value = "Classificação interna (CI)"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(3.000594139099121R))
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox356.Style.Font.Bold = False
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox356.Value = "Classificação FCT1"
        '
        'TextBox382
        '
        Me.TextBox382.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456310272217R), Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R))
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox382.Style.Font.Bold = False
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox382.Value = "= Fields.Horas11"
        '
        'TextBox383
        '
        Me.TextBox383.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474381923675537R), Telerik.Reporting.Drawing.Unit.Cm(2.400200128555298R))
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox383.Style.Font.Bold = False
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox383.Value = "= Fields.CE11"
        '
        'TextBox384
        '
        Me.TextBox384.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(2.700394868850708R))
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox384.Style.Font.Bold = False
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox384.Value = "= Fields.CI11"
        '
        'TextBox385
        '
        Me.TextBox385.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(3.000591993331909R))
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox385.Style.Font.Bold = False
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox385.Value = "= Fields.FCT11"
        '
        'TextBox386
        '
        Me.TextBox386.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(3.000591993331909R))
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox386.Style.Font.Bold = False
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox386.Value = "({Fields.FCT11Extenso}) Valores"
        '
        'TextBox387
        '
        Me.TextBox387.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.055137634277344R), Telerik.Reporting.Drawing.Unit.Cm(2.700394868850708R))
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7782678604125977R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox387.Style.Font.Bold = False
        Me.TextBox387.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox387.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox387.Value = "({Fields.CI11Extenso}) Valores"
        '
        'TextBox388
        '
        Me.TextBox388.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.054582595825195R), Telerik.Reporting.Drawing.Unit.Cm(2.400200128555298R))
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822660446167R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox388.Style.Font.Bold = False
        Me.TextBox388.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox388.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox388.Value = "({Fields.CE11Extenso}) Valores"
        '
        'TextBox389
        '
        Me.TextBox389.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox389.Style.Font.Bold = False
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox389.Value = "({Fields.CE12Extenso}) Valores"
        '
        'TextBox390
        '
        Me.TextBox390.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0545830726623535R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox390.Style.Font.Bold = False
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox390.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox390.Value = "({Fields.CI12Extenso}) Valores"
        '
        'TextBox391
        '
        Me.TextBox391.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.054571628570557R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox391.Style.Font.Bold = False
        Me.TextBox391.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox391.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox391.Value = "({Fields.FCT12Extenso}) Valores"
        '
        'TextBox392
        '
        Me.TextBox392.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4744443893432617R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox392.Style.Font.Bold = False
        Me.TextBox392.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox392.Value = "= Fields.FCT12"
        '
        'TextBox399
        '
        Me.TextBox399.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox399.Style.Font.Bold = False
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox399.Value = "= Fields.CI12"
        '
        'TextBox400
        '
        Me.TextBox400.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox400.Style.Font.Bold = False
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox400.Value = "= Fields.CE12"
        '
        'TextBox401
        '
        Me.TextBox401.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456787109375R), Telerik.Reporting.Drawing.Unit.Cm(4.5009846687316895R))
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox401.Style.Font.Bold = False
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox401.Value = "= Fields.Horas12"
        '
        'TextBox402
        '
        Me.TextBox402.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(5.401576042175293R))
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox402.Style.Font.Bold = False
        Me.TextBox402.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox402.Value = "Classificação FCT2"
        '
        'TextBox403
        '
        Me.TextBox403.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(5.101378917694092R))
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox403.Style.Font.Bold = False
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox403.Value = "Classificação interna (CI)"
        '
        'TextBox404
        '
        Me.TextBox404.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.801181793212891R))
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox404.Style.Font.Bold = False
        Me.TextBox404.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox404.Value = "Classificação externa (CE)"
        '
        'TextBox405
        '
        Me.TextBox405.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.5009846687316895R))
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox405.Style.Font.Bold = False
        Me.TextBox405.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox405.Value = "Horas realizadas (NH2)"
        '
        'TextBox406
        '
        Me.TextBox406.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.474456310272217R), Telerik.Reporting.Drawing.Unit.Cm(4.2007880210876465R))
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359999895095825R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox406.Style.Font.Bold = False
        Me.TextBox406.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox406.Value = "= Fields.Entidade12"
        '
        'TextBox407
        '
        Me.TextBox407.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(4.2007880210876465R))
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox407.Style.Font.Bold = False
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox407.Value = "Entidade de acolhimento"
        '
        'TextBox408
        '
        Me.TextBox408.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9139577150344849R), Telerik.Reporting.Drawing.Unit.Cm(3.700590133666992R))
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.920000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox408.Style.Font.Bold = False
        Me.TextBox408.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox408.Value = "(Ano Letivo {Fields.AnoLetivo12})"
        '
        'TextBox409
        '
        Me.TextBox409.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R), Telerik.Reporting.Drawing.Unit.Cm(3.700590133666992R))
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox409.Style.Font.Bold = True
        Me.TextBox409.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox409.Value = "12º Ano"
        '
        'TextBox410
        '
        Me.TextBox410.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.29999783635139465R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.174255847930908R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox410.Style.Font.Bold = False
        Me.TextBox410.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox410.Value = "Classificação final da FCT"
        '
        'TextBox411
        '
        Me.TextBox411.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4749977588653564R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5799999833106995R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox411.Style.Font.Bold = False
        Me.TextBox411.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox411.Value = "= Fields.FCTFinal"
        '
        'TextBox412
        '
        Me.TextBox412.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.05708122253418R), Telerik.Reporting.Drawing.Unit.Cm(6.00059175491333R))
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.778822183609009R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.TextBox412.Style.Font.Bold = False
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox412.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox412.Value = "({Fields.FCTFinalExtenso}) Valores"
        '
        'TextBox413
        '
        Me.TextBox413.CanGrow = False
        Me.TextBox413.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.127187728881836R), Telerik.Reporting.Drawing.Unit.Cm(0.9979913830757141R))
        Me.TextBox413.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.TextBox413.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox413.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox413.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox413.Style.Font.Underline = False
        Me.TextBox413.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox413.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox413.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox413.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox413.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox413.Value = "FORMAÇÃO EM CONTEXTO DE TRABALHO"
        '
        'TextBox414
        '
        Me.TextBox414.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox414.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.73604965209961R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox414.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox414.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox414.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox414.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox414.Style.Font.Bold = True
        Me.TextBox414.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox414.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox414.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox414.Value = "Avaliação"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229168951511383R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlAluno, Me.pnlTop, Me.picLogoEscola, Me.Panel10})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002195631386712R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(4.900199890136719R))
        Me.Panel7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'pnlAluno
        '
        Me.pnlAluno.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox76, Me.Panel8, Me.TextBox83, Me.TextBox66, Me.TextBox68, Me.TextBox70, Me.TextBox60, Me.TextBox56, Me.TextBox58, Me.TextBox62, Me.TextBox64, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox69, Me.TextBox84, Me.TextBox85})
        Me.pnlAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.899900436401367R), Telerik.Reporting.Drawing.Unit.Cm(1.0998998880386353R))
        Me.pnlAluno.Name = "pnlAluno"
        Me.pnlAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.pnlAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.pnlAluno.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox76
        '
        Me.TextBox76.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "Identificação do Aluno"
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox71, Me.TextBox91})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.153541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.646458148956299R), Telerik.Reporting.Drawing.Unit.Cm(1.850000023841858R))
        Me.Panel8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox71
        '
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2029171884059906R), Telerik.Reporting.Drawing.Unit.Cm(0.19042441248893738R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "Processo n.º"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2029171884059906R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2999989986419678R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox91.Style.Font.Bold = True
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "=Fields.Aluno_Processo"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.399998903274536R), Telerik.Reporting.Drawing.Unit.Cm(0.900000274181366R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.559674263000488R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox83.Style.Font.Bold = True
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "=Fields.Aluno_NaturFreguesia"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.170567512512207R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3102071285247803R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "N.º doc. identificação"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.330564498901367R), Telerik.Reporting.Drawing.Unit.Cm(0.900000274181366R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.150207996368408R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "Nascido em"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.330564498901367R), Telerik.Reporting.Drawing.Unit.Cm(1.8004008531570435R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1494741439819336R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "Contacto"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(1.3502005338668823R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Filho de"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999949634075165R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200300455093384R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "Nome completo"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6001991629600525R), Telerik.Reporting.Drawing.Unit.Cm(0.900000274181366R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Natural de"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(1.8004008531570435R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "e de"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.319872856140137R), Telerik.Reporting.Drawing.Unit.Cm(0.900000274181366R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "Concelho"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4009010791778564R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.289999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "=Fields.Aluno_Nome"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.480976104736328R), Telerik.Reporting.Drawing.Unit.Cm(0.44980019330978394R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2232000827789307R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "=Fields.Aluno_CC"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.480972290039062R), Telerik.Reporting.Drawing.Unit.Cm(0.900000274181366R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2232000827789307R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
    End Sub
End Class
End Namespace
