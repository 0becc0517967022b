Namespace P104_CFF
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart3()
            Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox102.Value = "= Fields.Dias8"
            '
            'TextBox103
            '
            Me.TextBox103.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.746322631835938R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            Me.TextBox103.Name = "TextBox103"
            Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.997990608215332R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox103.Style.Color = System.Drawing.Color.Gray
            Me.TextBox103.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox103.Value = "D"
            '
            'TextBox104
            '
            Me.TextBox104.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.746725082397461R), Telerik.Reporting.Drawing.Unit.Cm(1.106856346130371R))
            Me.TextBox104.Name = "TextBox104"
            Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.993931770324707R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox104.Style.Color = System.Drawing.Color.Gray
            Me.TextBox104.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox104.Value = "T"
            '
            'txtMes8
            '
            Me.txtMes8.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtMes8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.746322631835938R), Telerik.Reporting.Drawing.Unit.Cm(1.5136888027191162R))
            Me.txtMes8.Name = "txtMes8"
            Me.txtMes8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.970952033996582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.txtMes8.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtMes8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes8.Style.Color = System.Drawing.Color.Navy
            Me.txtMes8.Style.Font.Name = "Microsoft Sans Serif"
            Me.txtMes8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.txtMes8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMes8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtMes8.Value = ""
            '
            'TextBox106
            '
            Me.TextBox106.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.446323394775391R), Telerik.Reporting.Drawing.Unit.Cm(1.9138947725296021R))
            Me.TextBox106.Name = "TextBox106"
            Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.970952033996582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox106.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox106.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox106.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox106.Style.Color = System.Drawing.Color.Navy
            Me.TextBox106.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox106.Value = "PS"
            '
            'TextBox107
            '
            Me.TextBox107.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.746326446533203R), Telerik.Reporting.Drawing.Unit.Cm(1.9138947725296021R))
            Me.TextBox107.Name = "TextBox107"
            Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.999974250793457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox107.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox107.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox107.Style.Color = System.Drawing.Color.Navy
            Me.TextBox107.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox107.Value = "CT"
            '
            'TextBox122
            '
            Me.TextBox122.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.646333694458008R), Telerik.Reporting.Drawing.Unit.Cm(1.103530764579773R))
            Me.TextBox122.Name = "TextBox122"
            Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.997929573059082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox122.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox122.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.Color = System.Drawing.Color.Black
            Me.TextBox122.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox122.Value = "= Fields.Tempos11"
            '
            'TextBox123
            '
            Me.TextBox123.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.646333694458008R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            Me.TextBox123.Name = "TextBox123"
            Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9979448318481445R), Telerik.Reporting.Drawing.Unit.Cm(0.39334425330162048R))
            Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox123.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox123.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox123.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox123.Style.Color = System.Drawing.Color.Black
            Me.TextBox123.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox123.Value = "= Fields.Dias11"
            '
            'TextBox124
            '
            Me.TextBox124.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.946332931518555R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            Me.TextBox124.Name = "TextBox124"
            Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.970921516418457R), Telerik.Reporting.Drawing.Unit.Cm(0.393343985080719R))
            Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox124.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox124.Style.Color = System.Drawing.Color.Gray
            Me.TextBox124.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox124.Value = "D"
            '
            'TextBox125
            '
            Me.TextBox125.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.946332931518555R), Telerik.Reporting.Drawing.Unit.Cm(1.103530764579773R))
            Me.TextBox125.Name = "TextBox125"
            Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.39666903018951416R))
            Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox125.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox125.Style.Color = System.Drawing.Color.Gray
            Me.TextBox125.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox125.Value = "T"
            '
            'txtMes11
            '
            Me.txtMes11.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtMes11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.946332931518555R), Telerik.Reporting.Drawing.Unit.Cm(1.507060170173645R))
            Me.txtMes11.Name = "txtMes11"
            Me.txtMes11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.997929573059082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.txtMes11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtMes11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes11.Style.Color = System.Drawing.Color.Navy
            Me.txtMes11.Style.Font.Name = "Microsoft Sans Serif"
            Me.txtMes11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.txtMes11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMes11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtMes11.Value = ""
            '
            'TextBox127
            '
            Me.TextBox127.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.646326065063477R), Telerik.Reporting.Drawing.Unit.Cm(1.9139140844345093R))
            Me.TextBox127.Name = "TextBox127"
            Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.997990608215332R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox127.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox127.Style.Color = System.Drawing.Color.Navy
            Me.TextBox127.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox127.Value = "PS"
            '
            'TextBox128
            '
            Me.TextBox128.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.946332931518555R), Telerik.Reporting.Drawing.Unit.Cm(1.9139033555984497R))
            Me.TextBox128.Name = "TextBox128"
            Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox128.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox128.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox128.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox128.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox128.Style.Color = System.Drawing.Color.Navy
            Me.TextBox128.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox128.Value = "CT"
            '
            'TextBox134
            '
            Me.TextBox134.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.04632568359375R), Telerik.Reporting.Drawing.Unit.Cm(1.9139119386672974R))
            Me.TextBox134.Name = "TextBox134"
            Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9999589920043945R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox134.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox134.Style.Color = System.Drawing.Color.Navy
            Me.TextBox134.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.Value = "PS"
            '
            'TextBox135
            '
            Me.TextBox135.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.346324920654297R), Telerik.Reporting.Drawing.Unit.Cm(1.9139140844345093R))
            Me.TextBox135.Name = "TextBox135"
            Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox135.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox135.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox135.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox135.Style.Color = System.Drawing.Color.Navy
            Me.TextBox135.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox135.Value = "CT"
            '
            'TextBox129
            '
            Me.TextBox129.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.346324920654297R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            Me.TextBox129.Name = "TextBox129"
            Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.99998950958252R), Telerik.Reporting.Drawing.Unit.Cm(1.200401782989502R))
            Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox129.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox129.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox129.Style.Color = System.Drawing.Color.Navy
            Me.TextBox129.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
            Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox129.Value = "TOTAL DE FALTAS (Horas)"
            '
            'TextBox130
            '
            Me.TextBox130.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.44632911682129R), Telerik.Reporting.Drawing.Unit.Cm(1.9139119386672974R))
            Me.TextBox130.Name = "TextBox130"
            Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.99998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox130.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox130.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox130.Style.Color = System.Drawing.Color.Navy
            Me.TextBox130.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox130.Value = "Horas"
            '
            'TextBox131
            '
            Me.TextBox131.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.546525955200195R), Telerik.Reporting.Drawing.Unit.Cm(1.9139119386672974R))
            Me.TextBox131.Name = "TextBox131"
            Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox131.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox131.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox131.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox131.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox131.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox131.Style.Color = System.Drawing.Color.Navy
            Me.TextBox131.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox131.Value = "Dias"
            '
            'TextBox132
            '
            Me.TextBox132.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.446130752563477R), Telerik.Reporting.Drawing.Unit.Cm(1.507059097290039R))
            Me.TextBox132.Name = "TextBox132"
            Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.00002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox132.Style.Color = System.Drawing.Color.Navy
            Me.TextBox132.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox132.Value = "Presenças Total"
            '
            'TextBox133
            '
            Me.TextBox133.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.446130752563477R), Telerik.Reporting.Drawing.Unit.Cm(1.1068596839904785R))
            Me.TextBox133.Name = "TextBox133"
            Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox133.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox133.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox133.Style.Color = System.Drawing.Color.Gray
            Me.TextBox133.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
            Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox133.Value = "T.Horas"
            '
            'TextBox136
            '
            Me.TextBox136.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.446130752563477R), Telerik.Reporting.Drawing.Unit.Cm(0.70666009187698364R))
            Me.TextBox136.Name = "TextBox136"
            Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox136.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox136.Style.Color = System.Drawing.Color.Gray
            Me.TextBox136.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
            Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox136.Value = "T.Dias"
            '
            'TextBox137
            '
            Me.TextBox137.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.546525955200195R), Telerik.Reporting.Drawing.Unit.Cm(0.70666009187698364R))
            Me.TextBox137.Name = "TextBox137"
            Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.996052742004395R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox137.Style.Color = System.Drawing.Color.Black
            Me.TextBox137.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox137.Value = "= Fields.TDias"
            '
            'TextBox138
            '
            Me.TextBox138.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.546724319458008R), Telerik.Reporting.Drawing.Unit.Cm(1.1068596839904785R))
            Me.TextBox138.Name = "TextBox138"
            Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.99602222442627R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox138.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox138.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox138.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox138.Style.Color = System.Drawing.Color.Black
            Me.TextBox138.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox138.Value = "= Fields.THoras"
            '
            'TextBox120
            '
            Me.TextBox120.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox120.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.246334075927734R), Telerik.Reporting.Drawing.Unit.Cm(1.9139022827148438R))
            Me.TextBox120.Name = "TextBox120"
            Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9980363845825195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox120.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox120.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox120.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox120.Style.Color = System.Drawing.Color.Navy
            Me.TextBox120.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox120.Value = "PS"
            '
            'TextBox109
            '
            Me.TextBox109.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.84632110595703R), Telerik.Reporting.Drawing.Unit.Cm(0.70666009187698364R))
            Me.TextBox109.Name = "TextBox109"
            Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998112678527832R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox109.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox109.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox109.Style.Color = System.Drawing.Color.Black
            Me.TextBox109.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox109.Value = "= Fields.Dias9"
            '
            'TextBox110
            '
            Me.TextBox110.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.143617630004883R), Telerik.Reporting.Drawing.Unit.Cm(0.70666009187698364R))
            Me.TextBox110.Name = "TextBox110"
            Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998021125793457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox110.Style.Color = System.Drawing.Color.Gray
            Me.TextBox110.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox110.Value = "D"
            '
            'TextBox111
            '
            Me.TextBox111.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.143617630004883R), Telerik.Reporting.Drawing.Unit.Cm(1.1068596839904785R))
            Me.TextBox111.Name = "TextBox111"
            Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9980058670043945R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox111.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox111.Style.Color = System.Drawing.Color.Gray
            Me.TextBox111.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.Value = "T"
            '
            'txtMes9
            '
            Me.txtMes9.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtMes9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.143617630004883R), Telerik.Reporting.Drawing.Unit.Cm(1.5070494413375854R))
            Me.txtMes9.Name = "txtMes9"
            Me.txtMes9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.025151252746582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.txtMes9.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtMes9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtMes9.Style.Color = System.Drawing.Color.Navy
            Me.txtMes9.Style.Font.Name = "Microsoft Sans Serif"
            Me.txtMes9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.txtMes9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMes9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtMes9.Value = ""
            '
            'TextBox113
            '
            Me.TextBox113.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.84632110595703R), Telerik.Reporting.Drawing.Unit.Cm(1.9139012098312378R))
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0001115798950195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000072121620178R))
            Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox113.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox113.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox113.Style.Color = System.Drawing.Color.Navy
            Me.TextBox113.Style.Font.Name = "Microsoft Sans Serif"
            Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
            Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.Value = "PS"
            '
            'TextBox114
            '
            Me.TextBox114.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.14381980895996R), Telerik.Reporting.Drawing.Unit.Cm(1.9138947725296021R))
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.000035285949707R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox114.Style.Color = System.Drawing.Color.Navy
        End Sub
    End Class
End Namespace
