Namespace Relatorios.Alunos
Partial Public Class Subreport_EB203
    Inherits Telerik.Reporting.Report

    #Region "Component Designer generated code"

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()

        '
        'TextBox10
        '
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "= IIF(Fields.F10 = 0,""--"",Fields.F10)"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        Me.TextBox15.Value = "= IIF(Fields.F8 = 0,""--"",Fields.F8)"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = ""
        Me.TextBox18.Value = "= IIF(Fields.F9 = 0,""--"",Fields.F9)"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "= IIF(Fields.F13 = 0,""--"",Fields.F13)"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "= IIF(Fields.F12 = 0,""--"",Fields.F12)"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "= IIF(Fields.F11 = 0,""--"",Fields.F11)"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "= IIF(Fields.F17 = 0,""--"",Fields.F17)"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox70.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "= IIF(Fields.F16 = 0,""--"",Fields.F16)"
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.95201271772384644R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox171.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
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
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "Arial"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Style.Visible = True
        Me.TextBox21.Value = " {Sum(Fields.F1)}"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox49.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox49.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Name = "Arial"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox49.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = " {Sum(Fields.F2)}"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox119.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox120.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox120.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox120.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox123.Style.Color = System.Drawing.Color.Black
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
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Black
        Me.TextBox127.Style.Font.Name = "Arial"
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox127.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox127.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.StyleName = ""
        Me.TextBox127.Value = " {Sum(Fields.F8)}"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Name = "Arial"
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox128.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = " {Sum(Fields.F9)}"
        '
        'TextBox129
        '
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.50000119209289551R))
        Me.TextBox129.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox129.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.Black
        Me.TextBox129.Style.Font.Name = "Arial"
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox129.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox129.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.StyleName = ""
        Me.TextBox129.Value = " {Sum(Fields.F10)}"
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
    End Sub

#End Region
End Class
End Namespace
