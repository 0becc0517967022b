Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()

        Me.txtDisc51.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc51.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc51.Value = "=Space(15)"
        '
        'TextBox59
        '
        Me.TextBox59.Angle = 0.0R
        Me.TextBox59.CanGrow = False
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50132459402084351R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox59.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox59.Value = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        '
        'txtRepetentes35a51
        '
        Me.txtRepetentes35a51.Angle = 0.0R
        Me.txtRepetentes35a51.CanGrow = False
        Me.txtRepetentes35a51.Name = "txtRepetentes35a51"
        Me.txtRepetentes35a51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57276397943496704R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtRepetentes35a51.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtRepetentes35a51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtRepetentes35a51.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtRepetentes35a51.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRepetentes35a51.Style.Color = System.Drawing.Color.Navy
        Me.txtRepetentes35a51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtRepetentes35a51.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtRepetentes35a51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtRepetentes35a51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtRepetentes35a51.Value = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = False
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1050685644149781R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "Nº PROC."
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox125.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Font.Bold = True
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "Alunos - {Count(Fields.Nome)}             "
        '
        'TextBox126
        '
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox126.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Color = System.Drawing.Color.Gray
        Me.TextBox126.Style.Font.Bold = False
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "Alunos por Disciplina"
        '
        'TextBox133
        '
        Me.TextBox133.Format = "{0:N1}"
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox133.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Color = System.Drawing.Color.Black
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "= MostraIdade"
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox163.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Color = System.Drawing.Color.Black
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "= Count(IIf(Fields.Matriculado35 = 'X', 1, Null))"
        '
        'TextBox165
        '
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox165.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.Color = System.Drawing.Color.Black
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "=  Count(IIf(Fields.Matriculado36 = ""X"", 1, Null))"
        '
        'TextBox171
        '
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox171.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.Color = System.Drawing.Color.Black
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Count(IIf(Fields.Matriculado37 = ""X"", 1, Null))"
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox172.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Color = System.Drawing.Color.Black
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Count(IIf(Fields.Matriculado38 = ""X"", 1, Null))"
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox173.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.Color = System.Drawing.Color.Black
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Count(IIf(Fields.Matriculado39 = ""X"", 1, Null))"
        '
        'TextBox174
        '
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox174.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.Color = System.Drawing.Color.Black
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "= Count(IIf(Fields.Matriculado40 = ""X"",1, Null))"
        '
        'TextBox175
        '
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox175.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= Count(IIf(Fields.Matriculado41 = ""X"", 1, Null))"
        '
        'TextBox176
        '
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox176.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.Color = System.Drawing.Color.Black
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "= Count(IIf(Fields.Matriculado42 = ""X"", 1, Null))"
        '
        'TextBox177
        '
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox177.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "= Count(IIf(Fields.Matriculado43 = ""X"", 1, Null))"
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox178.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Color = System.Drawing.Color.Black
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Count(IIf(Fields.Matriculado44 = ""X"", 1, Null))"
        '
        'TextBox252
        '
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox252.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.Color = System.Drawing.Color.Black
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.Value = "= Count(IIf(Fields.Matriculado45 = ""X"", 1, Null))"
        '
        'TextBox253
        '
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox253.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox253.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.Color = System.Drawing.Color.Black
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "= Count(IIf(Fields.Matriculado46 = ""X"", 1, Null))"
        '
        'TextBox254
        '
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox254.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.Color = System.Drawing.Color.Black
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "= Count(IIf(Fields.Matriculado47 = ""X"", 1, Null))"
        '
        'TextBox255
        '
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox255.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.Color = System.Drawing.Color.Black
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "= Count(IIf(Fields.Matriculado48 = ""X"", 1, Null))"
        '
        'TextBox256
        '
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox256.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.Color = System.Drawing.Color.Black
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Count(IIf(Fields.Matriculado49 = ""X"", 1, Null))"
        '
        'TextBox257
        '
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox257.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox257.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.Color = System.Drawing.Color.Black
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Count(IIf(Fields.Matriculado50 = ""X"", 1, Null))"
        '
        'TextBox258
        '
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox258.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.Color = System.Drawing.Color.Black
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Count(IIf(Fields.Matriculado51 = ""X"", 1, Null))"
        '
        'TextBox259
        '
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox259.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = ""
        '
        'TextBox260
        '
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox260.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox261
        '
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1840000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox261.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox92
        '
        Me.TextBox92.CanGrow = False
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037092924118042R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox92.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "Nº MATRIC."
        '
        'TextBox106
        '
        Me.TextBox106.CanGrow = False
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1823830604553223R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox106.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox106.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "NOME"
        '
        'TextBox38
        '
        Me.TextBox38.Angle = 0.0R
        Me.TextBox38.CanGrow = False
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71921563148498535R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox38.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox38.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox38.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'txtDisc18
        '
        Me.txtDisc18.Angle = 0.0R
        Me.txtDisc18.CanGrow = False
        Me.txtDisc18.Name = "txtDisc18"
        Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc18.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc18.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc18.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc18.Value = "=Space(15)"
        '
        'txtDisc19
        '
        Me.txtDisc19.Angle = 0.0R
        Me.txtDisc19.CanGrow = False
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc19.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc19.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc19.Value = "=Space(15)"
        '
        'txtDisc20
        '
        Me.txtDisc20.Angle = 0.0R
        Me.txtDisc20.CanGrow = False
        Me.txtDisc20.Name = "txtDisc20"
        Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc20.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc20.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc20.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc20.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc20.Value = "=Space(15)"
        '
        'txtDisc21
        '
        Me.txtDisc21.Angle = 0.0R
        Me.txtDisc21.CanGrow = False
        Me.txtDisc21.Name = "txtDisc21"
        Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc21.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc21.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc21.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc21.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc21.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc21.Value = "=Space(15)"
        '
        'txtDisc22
        '
        Me.txtDisc22.Angle = 0.0R
        Me.txtDisc22.CanGrow = False
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc22.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc22.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc22.Value = "=Space(15)"
        '
        'txtDisc23
        '
        Me.txtDisc23.Angle = 0.0R
        Me.txtDisc23.CanGrow = False
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc23.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc23.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc23.Value = "=Space(15)"
        '
        'txtDisc24
        '
        Me.txtDisc24.Angle = 0.0R
        Me.txtDisc24.CanGrow = False
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc24.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc24.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc24.Value = "=Space(15)"
        '
        'txtDisc25
        '
        Me.txtDisc25.Angle = 0.0R
        Me.txtDisc25.CanGrow = False
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc25.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc25.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc25.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc25.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc25.Value = "=Space(15)"
        '
        'txtDisc26
        '
        Me.txtDisc26.Angle = 0.0R
        Me.txtDisc26.CanGrow = False
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc26.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc26.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc26.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc26.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc26.Value = "=Space(15)"
        '
        'txtDisc27
        '
        Me.txtDisc27.Angle = 0.0R
        Me.txtDisc27.CanGrow = False
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc27.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc27.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc27.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc27.Value = "=Space(15)"
        '
        'txtDisc28
        '
        Me.txtDisc28.Angle = 0.0R
        Me.txtDisc28.CanGrow = False
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc28.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.txtDisc28.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc28.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc28.Value = "=Space(15)"
        '
        'txtDisc29
        '
        Me.txtDisc29.Angle = 0.0R
        Me.txtDisc29.CanGrow = False
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc29.Style.BackgroundColor = System.Drawing.Color.Silver

    End Sub

End Class
End Namespace
