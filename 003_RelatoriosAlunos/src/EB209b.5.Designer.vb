Namespace Relatorios.Alunos
Partial Class EB209b
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.StyleName = ""
        Me.TextBox44.Value = "= SUM(IIF(fields.Aluno7 is Nothing Or fields.Aluno7 = """", 0, 1))"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox45.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "= SUM(IIF(fields.Aluno8 is Nothing Or fields.Aluno8 = """", 0, 1))"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox46.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.StyleName = ""
        Me.TextBox46.Value = "= SUM(IIF(fields.Aluno9 is Nothing Or fields.Aluno9 = """", 0, 1))"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox47.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "= SUM(IIF(fields.Aluno10 is Nothing Or fields.Aluno10 = """", 0, 1))"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox48.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "= SUM(IIF(fields.Aluno11 is Nothing Or fields.Aluno11 = """", 0, 1))"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox49.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Font.Bold = True
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "= SUM(IIF(fields.Aluno12 is Nothing Or fields.Aluno12 = """", 0, 1))"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox50.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.StyleName = ""
        Me.TextBox50.Value = "= SUM(IIF(fields.Aluno13 is Nothing Or fields.Aluno13 = """", 0, 1))"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "= SUM(IIF(fields.Aluno14 is Nothing Or fields.Aluno14 = """", 0, 1))"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox52.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.StyleName = ""
        Me.TextBox52.Value = "= SUM(IIF(fields.Aluno15 is Nothing Or fields.Aluno15 = """", 0, 1))"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox55.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.StyleName = ""
        Me.TextBox55.Value = "= SUM(IIF(fields.Aluno16 is Nothing Or fields.Aluno16 = """", 0, 1))"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox59.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "= SUM(IIF(fields.Aluno17 is Nothing Or fields.Aluno17 = """", 0, 1))"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Font.Bold = True
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "= SUM(IIF(fields.Aluno18 is Nothing Or fields.Aluno18 = """", 0, 1))"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox64.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.StyleName = ""
        Me.TextBox64.Value = "= SUM(IIF(fields.Aluno19 is Nothing Or fields.Aluno19 = """", 0, 1))"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox67.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "= SUM(IIF(fields.Aluno20 is Nothing Or fields.Aluno20 = """", 0, 1))"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox68.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "= SUM(IIF(fields.Aluno21 is Nothing Or fields.Aluno21 = """", 0, 1))"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox71.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "= SUM(IIF(fields.Aluno22 is Nothing Or fields.Aluno22 = """", 0, 1))"
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox75.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Font.Bold = True
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "= SUM(IIF(fields.Aluno23 is Nothing Or fields.Aluno23 = """", 0, 1))"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox79.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Font.Bold = True
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.StyleName = ""
        Me.TextBox79.Value = "= SUM(IIF(fields.Aluno24 is Nothing Or fields.Aluno24 = """", 0, 1))"
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox80.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.StyleName = ""
        Me.TextBox80.Value = "= SUM(IIF(fields.Aluno25 is Nothing Or fields.Aluno25 = """", 0, 1))"
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox84.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "= SUM(IIF(fields.Aluno26 is Nothing Or fields.Aluno26 = """", 0, 1))"
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999982595443726R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox87.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.Font.Bold = True
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.StyleName = ""
        Me.TextBox87.Value = "= SUM(IIF(fields.Aluno27 is Nothing Or fields.Aluno27 = """", 0, 1))"
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.82029563188552856R), Telerik.Reporting.Drawing.Unit.Cm(0.51999998092651367R))
        Me.TextBox91.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Bold = True
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.StyleName = ""
        Me.TextBox91.Value = "= SUM(fields.Total)"
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Name = "group15"
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Grupo"))
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB203"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0010070800781R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
