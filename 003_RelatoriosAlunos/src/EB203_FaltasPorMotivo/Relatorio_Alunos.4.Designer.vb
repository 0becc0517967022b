Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
    Partial Public Class Relatorio_Alunos
        Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart5()
            Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox40.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox40.StyleName = ""
            Me.TextBox40.Value = "= IIF(Fields.F15 = 0,""--"",Fields.F15)"
            '
            'TextBox43
            '
            Me.TextBox43.Name = "TextBox43"
            Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox43.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox43.StyleName = ""
            Me.TextBox43.Value = "= IIF(Fields.F14 = 0,""--"",Fields.F14)"
            '
            'TextBox46
            '
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox46.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox46.StyleName = ""
            Me.TextBox46.Value = "= IIF(Fields.F17 = 0,""--"",Fields.F17)"
            '
            'TextBox50
            '
            Me.TextBox50.Name = "TextBox50"
            Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox50.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox50.StyleName = ""
            Me.TextBox50.Value = "= IIF(Fields.F23 = 0,""--"",Fields.F23)"
            '
            'TextBox53
            '
            Me.TextBox53.Name = "TextBox53"
            Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox53.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox53.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox53.StyleName = ""
            Me.TextBox53.Value = "= IIF(Fields.F25 = 0,""--"",Fields.F25)"
            '
            'TextBox56
            '
            Me.TextBox56.Name = "TextBox56"
            Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox56.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox56.StyleName = ""
            Me.TextBox56.Value = "= IIF(Fields.F24 = 0,""--"",Fields.F24)"
            '
            'TextBox61
            '
            Me.TextBox61.Name = "TextBox61"
            Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox61.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox61.StyleName = ""
            Me.TextBox61.Value = "= IIF(Fields.F18 = 0,""--"",Fields.F18)"
            '
            'TextBox64
            '
            Me.TextBox64.Name = "TextBox64"
            Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox64.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox64.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox64.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox64.StyleName = ""
            Me.TextBox64.Value = "= IIF(Fields.F20 = 0,""--"",Fields.F20)"
            '
            'TextBox67
            '
            Me.TextBox67.Name = "TextBox67"
            Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox67.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox67.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox67.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox67.StyleName = ""
            Me.TextBox67.Value = "= IIF(Fields.F19 = 0,""--"",Fields.F19)"
            '
            'TextBox70
            '
            Me.TextBox70.Name = "TextBox70"
            Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox70.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox70.StyleName = ""
            Me.TextBox70.Value = "= IIF(Fields.F22 = 0,""--"",Fields.F22)"
            '
            'TextBox73
            '
            Me.TextBox73.Name = "TextBox73"
            Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox73.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox73.StyleName = ""
            Me.TextBox73.Value = "= IIF(Fields.F21 = 0,""--"",Fields.F21)"
            '
            'TextBox20
            '
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.StyleName = ""
            Me.TextBox20.Value = "= IIF(Fields.F16 = 0,""--"",Fields.F16)"
            '
            'TextBox54
            '
            Me.TextBox54.Name = "TextBox54"
            Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox54.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox54.StyleName = ""
            Me.TextBox54.Value = "= IIF(Fields.F26 = 0,""--"",Fields.F26)"
            '
            'TextBox62
            '
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox62.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.StyleName = ""
            Me.TextBox62.Value = "= IIF(Fields.F31 = 0,""--"",Fields.F31)"
            '
            'TextBox68
            '
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox68.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox68.StyleName = ""
            Me.TextBox68.Value = "= IIF(Fields.F30 = 0,""--"",Fields.F30)"
            '
            'TextBox96
            '
            Me.TextBox96.Name = "TextBox96"
            Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox96.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox96.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox96.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox96.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox96.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox96.StyleName = ""
            Me.TextBox96.Value = "= IIF(Fields.F29 = 0,""--"",Fields.F29)"
            '
            'TextBox104
            '
            Me.TextBox104.Name = "TextBox104"
            Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox104.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox104.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox104.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox104.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox104.StyleName = ""
            Me.TextBox104.Value = "= IIF(Fields.F28 = 0,""--"",Fields.F28)"
            '
            'TextBox114
            '
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox114.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox114.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox114.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox114.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.StyleName = ""
            Me.TextBox114.Value = "= IIF(Fields.F27 = 0,""--"",Fields.F27)"
            '
            'TextBox170
            '
            Me.TextBox170.Name = "TextBox170"
            Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9520127177238464R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
            Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderColor.Right = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox170.Style.Color = System.Drawing.Color.Navy
            Me.TextBox170.Style.Font.Name = "Arial"
            Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox170.StyleName = ""
            Me.TextBox170.Value = "= IIF(Sum(Fields.Total) = 0,"""",Sum(Fields.Total))"
            '
            'TextBox171
            '
            Me.TextBox171.KeepTogether = True
            Me.TextBox171.Multiline = True
            Me.TextBox171.Name = "TextBox171"
            Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.125267028808594R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderColor.Left = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox171.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.Color = System.Drawing.Color.Navy
            Me.TextBox171.Style.Font.Bold = False
            Me.TextBox171.Style.Font.Name = "Arial"
            Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.Style.Visible = True
            Me.TextBox171.Value = "Total"
            '
            'TextBox21
            '
            Me.TextBox21.KeepTogether = True
            Me.TextBox21.Multiline = True
            Me.TextBox21.Name = "TextBox21"
            Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox21.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox21.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            Me.TextBox21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox21.Style.Color = System.Drawing.Color.Navy
            Me.TextBox21.Style.Font.Bold = False
            Me.TextBox21.Style.Font.Name = "Arial"
            Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox21.Style.Visible = True
            Me.TextBox21.Value = "{Sum(Fields.F1)}"
            '
            'TextBox49
            '
            Me.TextBox49.Name = "TextBox49"
            Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox49.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox49.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox49.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox49.Style.Color = System.Drawing.Color.Navy
            Me.TextBox49.Style.Font.Name = "Arial"
            Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox49.StyleName = ""
            Me.TextBox49.Value = "{Sum(Fields.F2)}"
            '
            'TextBox94
            '
            Me.TextBox94.Name = "TextBox94"
            Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox94.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox94.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox94.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox94.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox94.Style.Color = System.Drawing.Color.Navy
            Me.TextBox94.Style.Font.Name = "Arial"
            Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox94.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox94.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox94.StyleName = ""
            Me.TextBox94.Value = " {Sum(Fields.F3)}"
            '
            'TextBox119
            '
            Me.TextBox119.Name = "TextBox119"
            Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox119.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox119.Style.Color = System.Drawing.Color.Navy
            Me.TextBox119.Style.Font.Name = "Arial"
            Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox119.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox119.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox119.StyleName = ""
            Me.TextBox119.Value = " {Sum(Fields.F4)}"
            '
            'TextBox120
            '
            Me.TextBox120.Name = "TextBox120"
            Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox120.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox120.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox120.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox120.Style.Color = System.Drawing.Color.Navy
            Me.TextBox120.Style.Font.Name = "Arial"
            Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox120.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox120.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox120.StyleName = ""
            Me.TextBox120.Value = " {Sum(Fields.F5)}"
            '
            'TextBox122
            '
            Me.TextBox122.Name = "TextBox122"
            Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox122.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox122.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox122.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox122.Style.Color = System.Drawing.Color.Navy
            Me.TextBox122.Style.Font.Name = "Arial"
            Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox122.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox122.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox122.StyleName = ""
            Me.TextBox122.Value = " {Sum(Fields.F6)}"
            '
            'TextBox123
            '
            Me.TextBox123.Name = "TextBox123"
            Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox123.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox123.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox123.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox123.Style.Color = System.Drawing.Color.Navy
            Me.TextBox123.Style.Font.Name = "Arial"
            Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
            Me.TextBox123.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox123.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox123.StyleName = ""
            Me.TextBox123.Value = " {Sum(Fields.F7)}"
            '
            'TextBox127
            '
            Me.TextBox127.Name = "TextBox127"
            Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5000011920928955R))
            Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderColor.Left = System.Drawing.Color.White
            Me.TextBox127.Style.BorderColor.Right = System.Drawing.Color.White
            Me.TextBox127.Style.BorderColor.Top = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
            Me.TextBox127.Style.Color = System.Drawing.Color.Navy
            Me.TextBox127.Style.Font.Name = "Arial"
        End Sub
    End Class
End Namespace
