Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart7()
		'
		'TextBox174
		'
		Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox174.StyleName = ""
		Me.TextBox174.Value = "=Fields.Ano7_1p"
		'
		'TextBox175
		'
		Me.TextBox175.Name = "TextBox175"
		Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox175.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox175.StyleName = ""
		Me.TextBox175.TextWrap = True
		Me.TextBox175.Value = "=Fields.Ano7_3p"
		'
		'TextBox176
		'
		Me.TextBox176.Name = "TextBox176"
		Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox176.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox176.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox176.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox176.StyleName = ""
		Me.TextBox176.Value = "=Fields.Ano7_faltas"
		'
		'TextBox177
		'
		Me.TextBox177.Name = "TextBox177"
		Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox177.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox177.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox177.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox177.StyleName = ""
		Me.TextBox177.Value = "=Fields.Ano7_cif"
		'
		'TextBox178
		'
		Me.TextBox178.Name = "TextBox178"
		Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox178.StyleName = ""
		Me.TextBox178.Value = "=Fields.Ano7_1f"
		'
		'TextBox179
		'
		Me.TextBox179.Name = "TextBox179"
		Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox179.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox179.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox179.StyleName = ""
		Me.TextBox179.Value = "=Fields.Ano7_2f"
		'
		'TextBox180
		'
		Me.TextBox180.Name = "TextBox180"
		Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox180.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox180.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox180.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox180.StyleName = ""
		Me.TextBox180.Value = "=Fields.Ano7_cfd"
		'
		'TextBox181
		'
		Me.TextBox181.Name = "TextBox181"
		Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox181.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox181.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox181.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox181.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox181.StyleName = ""
		Me.TextBox181.Value = "=Fields.Ano8_1p"
		'
		'TextBox192
		'
		Me.TextBox192.Name = "TextBox192"
		Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox192.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox192.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox192.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox192.StyleName = ""
		Me.TextBox192.Value = "=Fields.Ano8_2p"
		'
		'TextBox193
		'
		Me.TextBox193.Name = "TextBox193"
		Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox193.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox193.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox193.StyleName = ""
		Me.TextBox193.Value = "=Fields.Ano8_3p"
		'
		'TextBox194
		'
		Me.TextBox194.Name = "TextBox194"
		Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox194.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox194.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox194.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox194.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox194.StyleName = ""
		Me.TextBox194.Value = "=Fields.Ano8_faltas"
		'
		'TextBox195
		'
		Me.TextBox195.Name = "TextBox195"
		Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62751954793930054R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox195.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox195.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox195.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox195.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox195.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox195.StyleName = ""
		Me.TextBox195.Value = "=Fields.Ano8_cif"
		'
		'TextBox196
		'
		Me.TextBox196.Name = "TextBox196"
		Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox196.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox196.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox196.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox196.StyleName = ""
		Me.TextBox196.Value = "=Fields.Ano8_1f"
		'
		'TextBox197
		'
		Me.TextBox197.Name = "TextBox197"
		Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox197.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox197.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox197.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox197.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox197.StyleName = ""
		Me.TextBox197.Value = "=Fields.Ano8_2f"
		'
		'TextBox198
		'
		Me.TextBox198.Name = "TextBox198"
		Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61999994516372681R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox198.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox198.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox198.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox198.StyleName = ""
		Me.TextBox198.Value = "=Fields.Ano8_cfd"
		'
		'TextBox199
		'
		Me.TextBox199.Name = "TextBox199"
		Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox199.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox199.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox199.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox199.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox199.StyleName = ""
		Me.TextBox199.Value = "=Fields.Ano9_1p"
		'
		'TextBox200
		'
		Me.TextBox200.Name = "TextBox200"
		Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox200.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox200.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox200.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox200.StyleName = ""
		Me.TextBox200.Value = "=Fields.Ano9_2p"
		'
		'TextBox201
		'
		Me.TextBox201.Name = "TextBox201"
		Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox201.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox201.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox201.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox201.StyleName = ""
		Me.TextBox201.Value = "=Fields.Ano9_3p"
		'
		'TextBox202
		'
		Me.TextBox202.Name = "TextBox202"
		Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000007867813110R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox202.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox202.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox202.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox202.StyleName = ""
		Me.TextBox202.Value = "=Fields.Ano9_faltas"
		'
		'TextBox203
		'
		Me.TextBox203.Name = "TextBox203"
		Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox203.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox203.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox203.StyleName = ""
		Me.TextBox203.Value = "=Fields.Ano9_cif"
		'
		'TextBox204
		'
		Me.TextBox204.Name = "TextBox204"
		Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox204.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox204.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox204.StyleName = ""
		Me.TextBox204.Value = "=Fields.Ano9_1f"
		'
		'TextBox205
		'
		Me.TextBox205.Name = "TextBox205"
		Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox205.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox205.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox205.StyleName = ""
		Me.TextBox205.Value = "=Fields.Ano9_2f"
		'
		'TextBox206
		'
		Me.TextBox206.Name = "TextBox206"
		Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62275612354278564R), Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R))
		Me.TextBox206.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox206.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox206.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox206.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox206.StyleName = ""
		Me.TextBox206.Value = "=Fields.Ano9_cfd"
		'
		'Panel19
		'
		Me.Panel19.Docking = Telerik.Reporting.DockingStyle.Top
		Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox208, Me.Panel20, Me.TextBox220, Me.Panel21, Me.Panel22})
		Me.Panel19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Panel19.Name = "Panel19"
		Me.Panel19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.736049652099609R), Telerik.Reporting.Drawing.Unit.Cm(2R))
		Me.Panel19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Panel19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		Me.Panel19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		'
		'TextBox208
		'
		Me.TextBox208.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917308807373R))
		Me.TextBox208.Name = "TextBox208"
		Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8093070983886719R), Telerik.Reporting.Drawing.Unit.Cm(0.9979912638664246R))
		Me.TextBox208.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox208.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox208.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox208.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox208.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
		Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
		Me.TextBox208.Value = "DISCIPLINAS"
		'
		'Panel20
		'
		Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219})
		Me.Panel20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3095064163208008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.Panel20.Name = "Panel20"
		Me.Panel20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(2R))
		Me.Panel20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.Panel20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.Panel20.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.Panel20.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		'
		'TextBox209
		'
		Me.TextBox209.CanGrow = False
		Me.TextBox209.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
		Me.TextBox209.Name = "TextBox209"
		Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1299009323120117R), Telerik.Reporting.Drawing.Unit.Cm(0.99799138307571411R))
		Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.DimGray
		Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox209.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox209.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox209.Style.Font.Underline = False
		Me.TextBox209.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox209.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(15.0R)
		Me.TextBox209.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox209.Value = "Ano Letivo  {IsNull(Fields.Ano7_AnoLetivo,""______/____"")}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{IsNull(Fields.Ano7_Ano,""___º"")} Ano    " &
							"Turma {IsNull(Fields.Ano7_Turma,""_____"")}"
		'
		'TextBox210
		'
		Me.TextBox210.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox210.Name = "TextBox210"
		Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9206011295318604R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox210.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox210.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox210.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox210.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox210.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox210.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox210.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox210.Value = "Classificação em frequência" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'TextBox211
		'
		Me.TextBox211.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.98020017147064209R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
		Me.TextBox211.Name = "TextBox211"
		Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox211.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox211.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox211.Value = "2.º P"
		'
		'TextBox212
		'
		Me.TextBox212.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9604003429412842R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
		Me.TextBox212.Name = "TextBox212"
		Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox212.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox212.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox212.Value = "3.º P"
		'
		'TextBox213
		'
		Me.TextBox213.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4984923601150513R))
		Me.TextBox213.Name = "TextBox213"
		Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox213.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox213.Value = "1.º P"
		'
		'TextBox214
		'
		Me.TextBox214.Angle = 270.0R
		Me.TextBox214.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9208011627197266R), Telerik.Reporting.Drawing.Unit.Cm(0.9982917904853821R))
		Me.TextBox214.Name = "TextBox214"
		Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6263922452926636R), Telerik.Reporting.Drawing.Unit.Cm(1.0017082691192627R))
		Me.TextBox214.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox214.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox214.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox214.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox214.Value = "CIF"
		'
		'TextBox215
		'
		Me.TextBox215.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.547393798828125R), Telerik.Reporting.Drawing.Unit.Cm(0.9982920289039612R))
		Me.TextBox215.Name = "TextBox215"
		Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.956505537033081R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox215.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox215.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox215.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox215.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox215.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox215.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox215.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
		Me.TextBox215.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox215.Value = "Exame"
		'
		'TextBox216
		'
		Me.TextBox216.Angle = 270.0R
		Me.TextBox216.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.507795333862305R), Telerik.Reporting.Drawing.Unit.Cm(0.9982921481132507R))
		Me.TextBox216.Name = "TextBox216"
		Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6222043037414551R), Telerik.Reporting.Drawing.Unit.Cm(1.0004674196243286R))
		Me.TextBox216.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox216.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox216.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox216.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox216.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox216.Value = "CFD"
		'
		'TextBox217
		'
		Me.TextBox217.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.550067901611328R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox217.Name = "TextBox217"
		Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97732573747634888R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox217.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox217.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox217.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
		Me.TextBox217.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
		Me.TextBox217.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox217.Value = "1ª F"
		'
		'TextBox218
		'
		Me.TextBox218.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9406003952026367R), Telerik.Reporting.Drawing.Unit.Cm(1.5000002384185791R))
		Me.TextBox218.Name = "TextBox218"
		Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox218.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox218.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox218.Value = "Faltas"
		'
		'TextBox219
		'
		Me.TextBox219.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.527594566345215R), Telerik.Reporting.Drawing.Unit.Cm(1.4984925985336304R))
		Me.TextBox219.Name = "TextBox219"
		Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.98000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.TextBox219.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox219.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox219.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
		Me.TextBox219.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
		Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox219.Value = "2ª F"
		'
		'TextBox220
		'
		Me.TextBox220.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
		Me.TextBox220.Name = "TextBox220"
		Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.59809118509292603R))
		Me.TextBox220.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox220.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox220.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox220.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox220.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
		Me.TextBox220.Value = "Componentes de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Formação"
		'
		'Panel21
		'
		Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox221, Me.TextBox222, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231})
	End Sub

End Class
End Namespace
