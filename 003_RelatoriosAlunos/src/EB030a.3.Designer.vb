Namespace Relatorios.Alunos
Partial Public Class EB030a
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.Color = System.Drawing.Color.Black
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.StyleName = ""
        Me.TextBox178.Value = "=  Count(IIf(Fields.Matriculado20 = ""X"", 1, Null))"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox181.Style.Color = System.Drawing.Color.Black
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.StyleName = ""
        Me.TextBox181.Value = "=  Count(IIf(Fields.Matriculado21 = ""X"", 1, Null))"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox182.Style.Color = System.Drawing.Color.Black
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.StyleName = ""
        Me.TextBox182.Value = "=  Count(IIf(Fields.Matriculado22 = ""X"",1, Null))"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.Color = System.Drawing.Color.Black
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.StyleName = ""
        Me.TextBox183.Value = "=  Count(IIf(Fields.Matriculado23 = ""X"", 1, Null))"
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox184.Style.Color = System.Drawing.Color.Black
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.StyleName = ""
        Me.TextBox184.Value = "=  Count(IIf(Fields.Matriculado24 = ""X"", 1, Null))"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Color = System.Drawing.Color.Black
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.StyleName = ""
        Me.TextBox185.Value = "=  Count(IIf(Fields.Matriculado25 = ""X"", 1, Null))"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Black
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.StyleName = ""
        Me.TextBox186.Value = "=  Count(IIf(Fields.Matriculado26 = ""X"",1, Null))"
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.StyleName = ""
        Me.TextBox187.Value = "=  Count(IIf(Fields.Matriculado27 = ""X"", 1, Null))"
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox188.Style.Color = System.Drawing.Color.Black
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.StyleName = ""
        Me.TextBox188.Value = "=  Count(IIf(Fields.Matriculado28 = ""X"", 1, Null))"
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Color = System.Drawing.Color.Black
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.StyleName = ""
        Me.TextBox189.Value = "=  Count(IIf(Fields.Matriculado29 = ""X"",1, Null))"
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox190.Style.Color = System.Drawing.Color.Black
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.StyleName = ""
        Me.TextBox190.Value = "=  Count(IIf(Fields.Matriculado30 = ""X"", 1, Null))"
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.StyleName = ""
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.StyleName = ""
        '
        'TextBox193
        '
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.StyleName = ""
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.StyleName = ""
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.StyleName = ""
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3710000514984131R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999980688095093R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox46.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "Nº MATRIC."
        '
        'TextBox132
        '
        Me.TextBox132.CanGrow = False
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5100007057189941R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "NOME"
        '
        'TextBox97
        '
        Me.TextBox97.Angle = 0.0R
        Me.TextBox97.CanGrow = False
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71731412410736084R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox97.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox97.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'txtDisc1
        '
        Me.txtDisc1.Angle = 0.0R
        Me.txtDisc1.CanGrow = False
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc1.Value = "= Space(15)"
        '
        'txtDisc2
        '
        Me.txtDisc2.Angle = 0.0R
        Me.txtDisc2.CanGrow = False
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc2.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc2.Value = "= Space(15)"
        '
        'txtDisc3
        '
        Me.txtDisc3.Angle = 0.0R
        Me.txtDisc3.CanGrow = False
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc3.Value = "= Space(15)"
        '
        'txtDisc4
        '
        Me.txtDisc4.Angle = 0.0R
        Me.txtDisc4.CanGrow = False
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc4.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc4.Value = "= Space(15)"
        '
        'txtDisc5
        '
        Me.txtDisc5.Angle = 0.0R
        Me.txtDisc5.CanGrow = False
        Me.txtDisc5.Name = "txtDisc5"
        Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc5.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc5.Value = "= Space(15)"
        '
        'txtDisc6
        '
        Me.txtDisc6.Angle = 0.0R
        Me.txtDisc6.CanGrow = False
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc6.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc6.Value = "= Space(15)"
        '
        'txtDisc7
        '
        Me.txtDisc7.Angle = 0.0R
        Me.txtDisc7.CanGrow = False
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc7.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc7.Value = "= Space(15)"
        '
        'txtDisc8
        '
        Me.txtDisc8.Angle = 0.0R
        Me.txtDisc8.CanGrow = False
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc8.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc8.Value = "= Space(15)"
        '
        'txtDisc9
        '
        Me.txtDisc9.Angle = 0.0R
        Me.txtDisc9.CanGrow = False
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc9.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc9.Value = "= Space(15)"
        '
        'txtDisc10
        '
        Me.txtDisc10.Angle = 0.0R
        Me.txtDisc10.CanGrow = False
        Me.txtDisc10.Name = "txtDisc10"
        Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc10.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc10.Value = "= Space(15)"
        '
        'txtDisc11
        '
        Me.txtDisc11.Angle = 0.0R
        Me.txtDisc11.CanGrow = False
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc11.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc11.Value = "= Space(15)"
        '
        'txtDisc12
        '
        Me.txtDisc12.Angle = 0.0R
        Me.txtDisc12.CanGrow = False
        Me.txtDisc12.Name = "txtDisc12"
        Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc12.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc12.Value = "= Space(15)"
        '
        'txtDisc13
        '
        Me.txtDisc13.Angle = 0.0R
        Me.txtDisc13.CanGrow = False
        Me.txtDisc13.Name = "txtDisc13"
        Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc13.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc13.Value = "= Space(15)"
        '
        'txtDisc14
        '
        Me.txtDisc14.Angle = 0.0R
        Me.txtDisc14.CanGrow = False
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc14.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc14.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc14.Value = "= Space(15)"
        '
        'txtDisc15
        '
        Me.txtDisc15.Angle = 0.0R
        Me.txtDisc15.CanGrow = False
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc15.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc15.Value = "= Space(15)"
        '
        'txtDisc16
        '
        Me.txtDisc16.Angle = 0.0R
        Me.txtDisc16.CanGrow = False
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc16.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc16.Value = "= Space(15)"
        '
        'txtDisc17
        '
        Me.txtDisc17.Angle = 0.0R
        Me.txtDisc17.CanGrow = False
        Me.txtDisc17.Name = "txtDisc17"
        Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc17.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc17.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDisc17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDisc17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc17.Value = "= Space(15)"
        '
        'TextBox154
        '
        Me.TextBox154.Angle = 0.0R
        Me.TextBox154.CanGrow = False
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox154.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox154.Value = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "." & ""
        '
        'TextBox174
        '
        Me.TextBox174.CanGrow = False
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.37055504322052R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox174.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.Color = System.Drawing.Color.Navy
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.StyleName = ""
        Me.TextBox174.Value = "Nº PROC."
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.955625057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.Font.Bold = True
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.StyleName = ""
        Me.TextBox179.Value = "Alunos - {Count(Fields.Nome)}             "
    End Sub
End Class
End Namespace
