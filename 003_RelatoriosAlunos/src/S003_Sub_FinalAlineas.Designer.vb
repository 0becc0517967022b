Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalAlineas
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
    
    Private Sub InitializeComponent()
        Me.TextBox472 = New Telerik.Reporting.TextBox
        Me.TextBox473 = New Telerik.Reporting.TextBox
        Me.TextBox474 = New Telerik.Reporting.TextBox
        Me.TextBox475 = New Telerik.Reporting.TextBox
        Me.TextBox476 = New Telerik.Reporting.TextBox
        Me.TextBox477 = New Telerik.Reporting.TextBox
        Me.TextBox478 = New Telerik.Reporting.TextBox
        Me.TextBox480 = New Telerik.Reporting.TextBox
        Me.TextBox279 = New Telerik.Reporting.TextBox
        Me.TextBox280 = New Telerik.Reporting.TextBox
        Me.TextBox281 = New Telerik.Reporting.TextBox
        Me.TextBox282 = New Telerik.Reporting.TextBox
        Me.TextBox283 = New Telerik.Reporting.TextBox
        Me.TextBox284 = New Telerik.Reporting.TextBox
        Me.TextBox285 = New Telerik.Reporting.TextBox
        Me.TextBox286 = New Telerik.Reporting.TextBox
        Me.TextBox287 = New Telerik.Reporting.TextBox
        Me.TextBox288 = New Telerik.Reporting.TextBox
        Me.TextBox289 = New Telerik.Reporting.TextBox
        Me.TextBox290 = New Telerik.Reporting.TextBox
        Me.TextBox291 = New Telerik.Reporting.TextBox
        Me.TextBox292 = New Telerik.Reporting.TextBox
        Me.TextBox293 = New Telerik.Reporting.TextBox
        Me.TextBox294 = New Telerik.Reporting.TextBox
        Me.TextBox295 = New Telerik.Reporting.TextBox
        Me.TextBox296 = New Telerik.Reporting.TextBox
        Me.TextBox297 = New Telerik.Reporting.TextBox
        Me.TextBox298 = New Telerik.Reporting.TextBox
        Me.TextBox299 = New Telerik.Reporting.TextBox
        Me.TextBox300 = New Telerik.Reporting.TextBox
        Me.TextBox301 = New Telerik.Reporting.TextBox
        Me.TextBox302 = New Telerik.Reporting.TextBox
        Me.TextBox303 = New Telerik.Reporting.TextBox
        Me.TextBox304 = New Telerik.Reporting.TextBox
        Me.TextBox305 = New Telerik.Reporting.TextBox
        Me.TextBox306 = New Telerik.Reporting.TextBox
        Me.TextBox307 = New Telerik.Reporting.TextBox
        Me.TextBox308 = New Telerik.Reporting.TextBox
        Me.TextBox309 = New Telerik.Reporting.TextBox
        Me.TextBox310 = New Telerik.Reporting.TextBox
        Me.TextBox311 = New Telerik.Reporting.TextBox
        Me.TextBox312 = New Telerik.Reporting.TextBox
        Me.TextBox313 = New Telerik.Reporting.TextBox
        Me.TextBox314 = New Telerik.Reporting.TextBox
        Me.TextBox315 = New Telerik.Reporting.TextBox
        Me.TextBox316 = New Telerik.Reporting.TextBox
        Me.TextBox317 = New Telerik.Reporting.TextBox
        Me.TextBox318 = New Telerik.Reporting.TextBox
        Me.TextBox319 = New Telerik.Reporting.TextBox
        Me.TextBox320 = New Telerik.Reporting.TextBox
        Me.TextBox321 = New Telerik.Reporting.TextBox
        Me.TextBox322 = New Telerik.Reporting.TextBox
        Me.TextBox323 = New Telerik.Reporting.TextBox
        Me.TextBox324 = New Telerik.Reporting.TextBox
        Me.TextBox325 = New Telerik.Reporting.TextBox
        Me.TextBox326 = New Telerik.Reporting.TextBox
        Me.TextBox327 = New Telerik.Reporting.TextBox
        Me.TextBox328 = New Telerik.Reporting.TextBox
        Me.TextBox329 = New Telerik.Reporting.TextBox
        Me.TextBox330 = New Telerik.Reporting.TextBox
        Me.TextBox331 = New Telerik.Reporting.TextBox
        Me.TextBox332 = New Telerik.Reporting.TextBox
        Me.TextBox333 = New Telerik.Reporting.TextBox
        Me.TextBox334 = New Telerik.Reporting.TextBox
        Me.TextBox335 = New Telerik.Reporting.TextBox
        Me.TextBox336 = New Telerik.Reporting.TextBox
        Me.TextBox338 = New Telerik.Reporting.TextBox
        Me.TextBox339 = New Telerik.Reporting.TextBox
        Me.grpFooterFinalAlineas = New Telerik.Reporting.GroupFooterSection
        Me.Table7 = New Telerik.Reporting.Table
        Me.TextBox462 = New Telerik.Reporting.TextBox
        Me.TextBox464 = New Telerik.Reporting.TextBox
        Me.TextBox465 = New Telerik.Reporting.TextBox
        Me.TextBox466 = New Telerik.Reporting.TextBox
        Me.TextBox467 = New Telerik.Reporting.TextBox
        Me.TextBox468 = New Telerik.Reporting.TextBox
        Me.TextBox469 = New Telerik.Reporting.TextBox
        Me.TextBox470 = New Telerik.Reporting.TextBox
        Me.grpHeaderFinalAlineas = New Telerik.Reporting.GroupHeaderSection
        Me.TableS015_Sem_PAT = New Telerik.Reporting.Table
        Me.TextBox108 = New Telerik.Reporting.TextBox
        Me.TextBox109 = New Telerik.Reporting.TextBox
        Me.TextBox110 = New Telerik.Reporting.TextBox
        Me.TextBox224 = New Telerik.Reporting.TextBox
        Me.TextBox225 = New Telerik.Reporting.TextBox
        Me.TextBox226 = New Telerik.Reporting.TextBox
        Me.TextBox229 = New Telerik.Reporting.TextBox
        Me.TextBox233 = New Telerik.Reporting.TextBox
        Me.TextBox235 = New Telerik.Reporting.TextBox
        Me.TextBox236 = New Telerik.Reporting.TextBox
        Me.TextBox237 = New Telerik.Reporting.TextBox
        Me.TextBox238 = New Telerik.Reporting.TextBox
        Me.TextBox240 = New Telerik.Reporting.TextBox
        Me.TextBox241 = New Telerik.Reporting.TextBox
        Me.TextBox243 = New Telerik.Reporting.TextBox
        Me.TextBox244 = New Telerik.Reporting.TextBox
        Me.TextBox245 = New Telerik.Reporting.TextBox
        Me.TextBox246 = New Telerik.Reporting.TextBox
        Me.TextBox247 = New Telerik.Reporting.TextBox
        Me.TextBox249 = New Telerik.Reporting.TextBox
        Me.TextBox251 = New Telerik.Reporting.TextBox
        Me.TextBox253 = New Telerik.Reporting.TextBox
        Me.TextBox255 = New Telerik.Reporting.TextBox
        Me.TextBox256 = New Telerik.Reporting.TextBox
        Me.TextBox257 = New Telerik.Reporting.TextBox
        Me.TextBox258 = New Telerik.Reporting.TextBox
        Me.TextBox259 = New Telerik.Reporting.TextBox
        Me.TextBox260 = New Telerik.Reporting.TextBox
        Me.TextBox261 = New Telerik.Reporting.TextBox
        Me.TextBox262 = New Telerik.Reporting.TextBox
        Me.TextBox263 = New Telerik.Reporting.TextBox
        Me.TextBox264 = New Telerik.Reporting.TextBox
        Me.TextBox265 = New Telerik.Reporting.TextBox
        Me.TextBox266 = New Telerik.Reporting.TextBox
        Me.TextBox267 = New Telerik.Reporting.TextBox
        Me.TextBox268 = New Telerik.Reporting.TextBox
        Me.TextBox269 = New Telerik.Reporting.TextBox
        Me.TextBox270 = New Telerik.Reporting.TextBox
        Me.TextBox271 = New Telerik.Reporting.TextBox
        Me.TextBox272 = New Telerik.Reporting.TextBox
        Me.TextBox273 = New Telerik.Reporting.TextBox
        Me.TextBox274 = New Telerik.Reporting.TextBox
        Me.TextBox275 = New Telerik.Reporting.TextBox
        Me.TextBox276 = New Telerik.Reporting.TextBox
        Me.TextBox277 = New Telerik.Reporting.TextBox
        Me.TextBox278 = New Telerik.Reporting.TextBox
        Me.TextBox121 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox472
        '
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.949999809265137), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox472.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox472.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox472.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox472.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox472.Style.Color = System.Drawing.Color.Navy
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox472.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = ""
        '
        'TextBox473
        '
        Me.TextBox473.Multiline = False
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641493082046509), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox473.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox473.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox473.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox473.Style.Color = System.Drawing.Color.Navy
        Me.TextBox473.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox473.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox473.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox473.Value = "= Fields.Disc1doCabecalho"
        '
        'TextBox474
        '
        Me.TextBox474.Multiline = False
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.641494035720825), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox474.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox474.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox474.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox474.Style.Color = System.Drawing.Color.Navy
        Me.TextBox474.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox474.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox474.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox474.Value = "= Fields.Disc2doCabecalho"
        '
        'TextBox475
        '
        Me.TextBox475.Multiline = False
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.563541889190674), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox475.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox475.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox475.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox475.Style.Color = System.Drawing.Color.Navy
        Me.TextBox475.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox475.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox475.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox475.StyleName = ""
        Me.TextBox475.Value = "= Fields.Disc3doCabecalho"
        '
        'TextBox476
        '
        Me.TextBox476.Multiline = False
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.612917423248291), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox476.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox476.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox476.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox476.Style.Color = System.Drawing.Color.Navy
        Me.TextBox476.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox476.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox476.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox476.StyleName = ""
        Me.TextBox476.Value = "= Fields.Disc4doCabecalho"
        '
        'TextBox477
        '
        Me.TextBox477.Multiline = False
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6129167079925537), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox477.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox477.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox477.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox477.Style.Color = System.Drawing.Color.Navy
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox477.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.StyleName = ""
        Me.TextBox477.Value = "= Fields.Disc5doCabecalho"
        '
        'TextBox478
        '
        Me.TextBox478.Multiline = False
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.586458206176758), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox478.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox478.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox478.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox478.Style.Color = System.Drawing.Color.Navy
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox478.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.StyleName = ""
        Me.TextBox478.Value = "= Fields.Disc6doCabecalho"
        '
        'TextBox480
        '
        Me.TextBox480.Multiline = False
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5335428714752197), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164))
        Me.TextBox480.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox480.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox480.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox480.Style.Color = System.Drawing.Color.Navy
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox480.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.StyleName = ""
        Me.TextBox480.Value = "= Fields.Disc7doCabecalho"
        '
        'TextBox279
        '
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9500002264976501), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158))
        Me.TextBox279.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox279.Style.Color = System.Drawing.Color.Navy
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "Nº Matric."
        '
        'TextBox280
        '
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.949999809265137), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158))
        Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox280.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox280.Style.Color = System.Drawing.Color.Navy
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "Nome"
        '
        'TextBox281
        '
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox281.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox281.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox281.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox281.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox281.Style.Color = System.Drawing.Color.Navy
        Me.TextBox281.Style.Font.Name = "Arial"
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox281.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox281.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "FJ"
        '
        'TextBox282
        '
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox282.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox282.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox282.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox282.Style.Color = System.Drawing.Color.Navy
        Me.TextBox282.Style.Font.Name = "Arial"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox282.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox282.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "FI"
        '
        'TextBox283
        '
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox283.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox283.Style.Color = System.Drawing.Color.Navy
        Me.TextBox283.Style.Font.Bold = True
        Me.TextBox283.Style.Font.Name = "Arial"
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox283.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox283.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "CF"
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox284.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox284.Style.Color = System.Drawing.Color.Navy
        Me.TextBox284.Style.Font.Bold = True
        Me.TextBox284.Style.Font.Name = "Arial"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox284.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox284.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "CIF"
        '
        'TextBox285
        '
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.45000001788139343), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox285.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Bold = True
        Me.TextBox285.Style.Font.Name = "Arial"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox285.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox285.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "AV"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Name = "Arial"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox286.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox286.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "AL"
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox287.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1)
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "= Fields.Disc1"
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox288.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1)
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "= Fields.TipoFormacao1"
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox289.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Name = "Arial"
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox289.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox289.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "FJ"
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox290.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Name = "Arial"
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox290.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox290.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "FI"
        '
        'TextBox291
        '
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox291.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox291.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox291.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox291.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox291.Style.Color = System.Drawing.Color.Navy
        Me.TextBox291.Style.Font.Bold = True
        Me.TextBox291.Style.Font.Name = "Arial"
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox291.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox291.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "CF"
        '
        'TextBox292
        '
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999992847442627), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox292.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox292.Style.Color = System.Drawing.Color.Navy
        Me.TextBox292.Style.Font.Bold = True
        Me.TextBox292.Style.Font.Name = "Arial"
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox292.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox292.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "CIF"
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox293.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896)
        Me.TextBox293.Style.Color = System.Drawing.Color.Navy
        Me.TextBox293.Style.Font.Bold = True
        Me.TextBox293.Style.Font.Name = "Arial"
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox293.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox293.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "AV"
        '
        'TextBox294
        '
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox294.Style.Color = System.Drawing.Color.Navy
        Me.TextBox294.Style.Font.Name = "Arial"
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox294.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox294.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "AL"
        '
        'TextBox295
        '
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.TextBox295.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox295.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox295.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox295.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox295.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1)
        Me.TextBox295.Style.Color = System.Drawing.Color.Navy
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "= Fields.Disc2"
        '
        'TextBox296
        '
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.TextBox296.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox296.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox296.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox296.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1)
        Me.TextBox296.Style.Color = System.Drawing.Color.Navy
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "= Fields.TipoFormacao2"
        '
        'TextBox297
        '
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421))
        Me.TextBox297.Style.BackgroundColor = System.Drawing.Color.Silver
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
    
    #End Region
    
End Class
End Namespace
