Namespace P112
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart2()
            '
            'TextBox167
            '
            Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox167.Value = "%F"
            '
            'TextBox157
            '
            Me.TextBox157.Name = "TextBox157"
            Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox157.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox157.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox157.Style.Color = System.Drawing.Color.Navy
            Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox157.Value = "=Fields.Disc6"
            '
            'TextBox170
            '
            Me.TextBox170.Name = "TextBox170"
            Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
            Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox170.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox170.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.Color = System.Drawing.Color.Navy
            Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox170.Value = "FI"
            '
            'TextBox173
            '
            Me.TextBox173.Name = "TextBox173"
            Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox173.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox173.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox173.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox173.Style.Color = System.Drawing.Color.Navy
            Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox173.Value = "FJ"
            '
            'TextBox176
            '
            Me.TextBox176.Name = "TextBox176"
            Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox176.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox176.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox176.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox176.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox176.Style.Color = System.Drawing.Color.Navy
            Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox176.Value = "FR"
            '
            'TextBox179
            '
            Me.TextBox179.Name = "TextBox179"
            Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox179.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox179.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox179.Style.Color = System.Drawing.Color.Navy
            Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox179.Value = "%F"
            '
            'TextBox160
            '
            Me.TextBox160.Name = "TextBox160"
            Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox160.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox160.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox160.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox160.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox160.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox160.Style.Color = System.Drawing.Color.Navy
            Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox160.Value = "=Fields.Disc7"
            '
            'TextBox193
            '
            Me.TextBox193.Name = "TextBox193"
            Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox193.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox193.Style.Color = System.Drawing.Color.Navy
            Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox193.Value = "FI"
            '
            'TextBox199
            '
            Me.TextBox199.Name = "TextBox199"
            Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox199.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox199.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox199.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox199.Style.Color = System.Drawing.Color.Navy
            Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox199.Value = "FJ"
            '
            'TextBox205
            '
            Me.TextBox205.Name = "TextBox205"
            Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox205.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox205.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox205.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox205.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox205.Style.Color = System.Drawing.Color.Navy
            Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox205.Value = "FR"
            '
            'TextBox208
            '
            Me.TextBox208.Name = "TextBox208"
            Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox208.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox208.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox208.Style.Color = System.Drawing.Color.Navy
            Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox208.Value = "%F"
            '
            'TextBox175
            '
            Me.TextBox175.Name = "TextBox175"
            Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox175.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox175.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox175.Style.Color = System.Drawing.Color.Navy
            Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox175.Value = "=Fields.Disc8"
            '
            'TextBox185
            '
            Me.TextBox185.Name = "TextBox185"
            Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox185.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox185.Style.Color = System.Drawing.Color.Navy
            Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox185.Value = "FI"
            '
            'TextBox181
            '
            Me.TextBox181.Name = "TextBox181"
            Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox181.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox181.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox181.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox181.Style.Color = System.Drawing.Color.Navy
            Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox181.Value = "FJ"
            '
            'TextBox188
            '
            Me.TextBox188.Name = "TextBox188"
            Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox188.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox188.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox188.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox188.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox188.Style.Color = System.Drawing.Color.Navy
            Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox188.Value = "FR"
            '
            'TextBox191
            '
            Me.TextBox191.Name = "TextBox191"
            Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox191.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox191.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox191.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox191.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox191.Style.Color = System.Drawing.Color.Navy
            Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox191.Value = "%F"
            '
            'TextBox184
            '
            Me.TextBox184.Name = "TextBox184"
            Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox184.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox184.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox184.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox184.Style.Color = System.Drawing.Color.Navy
            Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox184.Value = "=Fields.Disc9"
            '
            'TextBox194
            '
            Me.TextBox194.Name = "TextBox194"
            Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox194.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox194.Style.Color = System.Drawing.Color.Navy
            Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox194.Value = "FI"
            '
            'TextBox197
            '
            Me.TextBox197.Name = "TextBox197"
            Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox197.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox197.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox197.Style.Color = System.Drawing.Color.Navy
            Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox197.Value = "FJ"
            '
            'TextBox200
            '
            Me.TextBox200.Name = "TextBox200"
            Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox200.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox200.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox200.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox200.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox200.Style.Color = System.Drawing.Color.Navy
            Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox200.Value = "FR"
            '
            'TextBox203
            '
            Me.TextBox203.Name = "TextBox203"
            Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox203.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox203.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox203.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox203.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox203.Style.Color = System.Drawing.Color.Navy
            Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox203.Value = "%F"
            '
            'TextBox187
            '
            Me.TextBox187.Name = "TextBox187"
            Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox187.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox187.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox187.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox187.Style.Color = System.Drawing.Color.Navy
            Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox187.Value = "=Fields.Disc10"
            '
            'TextBox196
            '
            Me.TextBox196.Name = "TextBox196"
            Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox196.Style.Color = System.Drawing.Color.Navy
            Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox196.Value = "FI"
            '
            'TextBox202
            '
            Me.TextBox202.Name = "TextBox202"
            Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox202.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox202.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox202.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox202.Style.Color = System.Drawing.Color.Navy
            Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox202.Value = "FJ"
            '
            'TextBox206
            '
            Me.TextBox206.Name = "TextBox206"
            Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox206.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox206.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox206.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox206.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox206.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox206.Style.Color = System.Drawing.Color.Navy
            Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox206.Value = "FR"
            '
            'TextBox209
            '
            Me.TextBox209.Name = "TextBox209"
            Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox209.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox209.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox209.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox209.Style.Color = System.Drawing.Color.Navy
            Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox209.Value = "%F"
            '
            'TextBox190
            '
            Me.TextBox190.Name = "TextBox190"
            Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999983310699463R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
            Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox190.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox190.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox190.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox190.Style.Color = System.Drawing.Color.Navy
            Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox190.Value = "=Fields.Disc11"
            '
            'txtNomeEscola
            '
            Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.0699999332427979R))
            Me.txtNomeEscola.Name = "txtNomeEscola"
            Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.6254243850708008R))
            Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
            Me.txtNomeEscola.Style.Font.Bold = True
            Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
            Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeEscola.Value = ""
            '
            'txtNomeCursoAnoInicioFim
            '
            Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7859110832214355R))
            Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
            Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(28.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
            Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
            Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
            Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeCursoAnoInicioFim.Value = ""
            '
            'pbLogoDireita
            '
            Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2000001072883606R))
            Me.pbLogoDireita.Name = "pbLogoDireita"
            Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
            Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoDireita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'pbLogoMinEducacao
            '
            Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.155207633972168R), Telerik.Reporting.Drawing.Unit.Cm(0.59687507152557373R))
            Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
            Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
            Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoMinEducacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'pbLogoMinTrabalho
            '
            Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.292291641235352R), Telerik.Reporting.Drawing.Unit.Cm(0.59687507152557373R))
            Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
            Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
            Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoMinTrabalho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'pbLogoSoMinTrabalho
            '
            Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.117916107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.59687507152557373R))
            Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
            Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
            Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoSoMinTrabalho.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'pbLogoSoMinEducacao
            '
            Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.117916107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.59687507152557373R))
            Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
            Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.89999991655349731R))
            Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoSoMinEducacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'pbLogoEsquerda
            '
            Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.2000001072883606R))
            Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
            Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
            Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            Me.pbLogoEsquerda.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'detail
            '
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.0236221551895142R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox62, Me.TextBox118, Me.Table2})
            Me.detail.Name = "detail"
            '
            'TextBox62
            '
            Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.693958282470703R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
            Me.TextBox62.Style.Color = System.Drawing.Color.Navy
            Me.TextBox62.Style.Font.Name = "Tahoma"
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.Value = " FI » Total de Faltas Injustificadas ; FJ » Total de Faltas Justificadas ; FR » To" & _
    "tal de Faltas Recuperadas ; %F » Percentagem de Faltas"
            '
            'TextBox118
            '
            Me.TextBox118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
            Me.TextBox118.Name = "TextBox118"
            Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000001668930054R), Telerik.Reporting.Drawing.Unit.Cm(0.40000063180923462R))
            Me.TextBox118.Style.Color = System.Drawing.Color.Black
            Me.TextBox118.Style.Font.Bold = False
            Me.TextBox118.Style.Font.Name = "Tahoma"
            Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox118.Value = "Legenda:"
            '
            'Table2
            '
            Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.MapaFaltasModulos")})
            Me.Table2.Body.Columns.AddRange(New Telerik.Reporting.TableBodyColumn() {New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.304079294204712R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.3900051116943359R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.50000053644180298R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999958276748657R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999958276748657R)), New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.49999958276748657R))})
        End Sub

    End Class
End Namespace
