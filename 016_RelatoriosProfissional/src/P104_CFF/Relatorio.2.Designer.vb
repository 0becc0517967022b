Namespace P104_CFF
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        With Me.TextBox58
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.84652328491211R), Telerik.Reporting.Drawing.Unit.Cm(1.1035264730453491R))
            .Name = "TextBox58"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9980058670043945R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Tempos4"
        End With
        Me.TextBox60.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox60
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.84652328491211R), Telerik.Reporting.Drawing.Unit.Cm(0.70332592725753784R))
            .Name = "TextBox60"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998021125793457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Dias4"
        End With
        Me.TextBox62.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox62
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.146722793579102R), Telerik.Reporting.Drawing.Unit.Cm(0.70332592725753784R))
            .Name = "TextBox62"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9960527420043945R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "D"
        End With
        Me.TextBox64.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox64
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.146722793579102R), Telerik.Reporting.Drawing.Unit.Cm(1.1035275459289551R))
            .Name = "TextBox64"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.996037483215332R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "T"
        End With
        Me.txtMes4.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.txtMes4
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.146320343017578R), Telerik.Reporting.Drawing.Unit.Cm(1.5137135982513428R))
            .Name = "txtMes4"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.99797534942627R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = ""
        End With
        Me.TextBox68.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox68
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.846323013305664R), Telerik.Reporting.Drawing.Unit.Cm(1.9139140844345093R))
            .Name = "TextBox68"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9999895095825195R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "PS"
        End With
        Me.TextBox70.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox70
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.146320343017578R), Telerik.Reporting.Drawing.Unit.Cm(1.9139140844345093R))
            .Name = "TextBox70"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.997990608215332R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "CT"
        End With
        Me.TextBox72.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox72
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.246321678161621R), Telerik.Reporting.Drawing.Unit.Cm(1.1035275459289551R))
            .Name = "TextBox72"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9669389724731445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Tempos5"
        End With
        Me.TextBox74.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox74
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.246321678161621R), Telerik.Reporting.Drawing.Unit.Cm(0.70332592725753784R))
            .Name = "TextBox74"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.966954231262207R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Dias5"
        End With
        Me.TextBox76.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox76
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5463228225708R), Telerik.Reporting.Drawing.Unit.Cm(0.70332592725753784R))
            .Name = "TextBox76"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9709367752075195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "D"
        End With
        Me.TextBox78.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox78
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5463228225708R), Telerik.Reporting.Drawing.Unit.Cm(1.1035275459289551R))
            .Name = "TextBox78"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.970921516418457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "T"
        End With
        Me.txtMes5.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.txtMes5
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5463228225708R), Telerik.Reporting.Drawing.Unit.Cm(1.5136909484863281R))
            .Name = "txtMes5"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.966938972473145R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = ""
        End With
        Me.TextBox82.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox82
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.246321678161621R), Telerik.Reporting.Drawing.Unit.Cm(1.9138904809951782R))
            .Name = "TextBox82"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998021125793457R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "PS"
        End With
        Me.TextBox84.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox84
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5463228225708R), Telerik.Reporting.Drawing.Unit.Cm(1.9138904809951782R))
            .Name = "TextBox84"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.972935676574707R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "CT"
        End With
        Me.TextBox86.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox86
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.646324157714844R), Telerik.Reporting.Drawing.Unit.Cm(1.1035307645797729R))
            .Name = "TextBox86"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9959917068481445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Tempos6"
        End With
        Me.TextBox88.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox88
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.64652442932129R), Telerik.Reporting.Drawing.Unit.Cm(0.70332700014114382R))
            .Name = "TextBox88"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.996006965637207R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Dias6"
        End With
        Me.TextBox89.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox89
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.943416595458984R), Telerik.Reporting.Drawing.Unit.Cm(0.70332700014114382R))
            .Name = "TextBox89"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.029057502746582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "D"
        End With
        Me.TextBox90.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox90
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.943216323852539R), Telerik.Reporting.Drawing.Unit.Cm(1.1035307645797729R))
            .Name = "TextBox90"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0290422439575195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "T"
        End With
        Me.txtMes6.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.txtMes6
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.943216323852539R), Telerik.Reporting.Drawing.Unit.Cm(1.5136920213699341R))
            .Name = "txtMes6"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.02904224395752R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = ""
        End With
        Me.TextBox92.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox92
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.646324157714844R), Telerik.Reporting.Drawing.Unit.Cm(1.9138926267623901R))
            .Name = "TextBox92"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.995976448059082R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "PS"
        End With
        Me.TextBox93.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox93
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.94632339477539R), Telerik.Reporting.Drawing.Unit.Cm(1.9138926267623901R))
            .Name = "TextBox93"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9979753494262695R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "CT"
        End With
        Me.TextBox94.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox94
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.046127319335938R), Telerik.Reporting.Drawing.Unit.Cm(1.1068552732467651R))
            .Name = "TextBox94"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.995945930480957R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Tempos7"
        End With
        Me.TextBox95.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox95
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.046127319335938R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            .Name = "TextBox95"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9959611892700195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Dias7"
        End With
        Me.TextBox96.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox96
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.346120834350586R), Telerik.Reporting.Drawing.Unit.Cm(0.70665150880813599R))
            .Name = "TextBox96"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998051643371582R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "D"
        End With
        Me.TextBox97.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox97
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.346323013305664R), Telerik.Reporting.Drawing.Unit.Cm(1.1068552732467651R))
            .Name = "TextBox97"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998021125793457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Gray
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "T"
        End With
        Me.txtMes7.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.txtMes7
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.346323013305664R), Telerik.Reporting.Drawing.Unit.Cm(1.51369309425354R))
            .Name = "txtMes7"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.998005867004395R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = ""
        End With
        Me.TextBox99.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox99
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.046327590942383R), Telerik.Reporting.Drawing.Unit.Cm(1.9138926267623901R))
            .Name = "TextBox99"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.997960090637207R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "PS"
        End With
        Me.TextBox100.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox100
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.346120834350586R), Telerik.Reporting.Drawing.Unit.Cm(1.9138926267623901R))
            .Name = "TextBox100"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0000505447387695R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Navy
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "CT"
        End With
        Me.TextBox101.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox101
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.446319580078125R), Telerik.Reporting.Drawing.Unit.Cm(1.1068563461303711R))
            .Name = "TextBox101"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.970921516418457R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
            .Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            .Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            .Value = "= Fields.Tempos8"
        End With
        Me.TextBox102.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        With Me.TextBox102
            .Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.446319580078125R), Telerik.Reporting.Drawing.Unit.Cm(0.70665580034255981R))
            .Name = "TextBox102"
            .Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9709367752075195R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
            .Style.BorderColor.Default = System.Drawing.Color.Silver
            .Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            .Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            .Style.Color = System.Drawing.Color.Black
            .Style.Font.Name = "Microsoft Sans Serif"
        End With
    End Sub
End Class
End Namespace
