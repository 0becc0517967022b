Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalAlineasPat
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox228 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox230 = New Telerik.Reporting.TextBox()
        Me.TextBox234 = New Telerik.Reporting.TextBox()
        Me.TextBox242 = New Telerik.Reporting.TextBox()
        Me.TextBox248 = New Telerik.Reporting.TextBox()
        Me.TextBox252 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox438 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox211 = New Telerik.Reporting.TextBox()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.TextBox215 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.TextBox220 = New Telerik.Reporting.TextBox()
        Me.TextBox223 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox239 = New Telerik.Reporting.TextBox()
        Me.TextBox250 = New Telerik.Reporting.TextBox()
        Me.TextBox254 = New Telerik.Reporting.TextBox()
        Me.grpFooterFinalAlineasPAT = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.grpHeaderFinalAlineasPAT = New Telerik.Reporting.GroupHeaderSection()
        Me.TableS015 = New Telerik.Reporting.Table()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9900002479553223R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox117.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox117.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.Color = System.Drawing.Color.Navy
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "="
        '
        'TextBox118
        '
        Me.TextBox118.Multiline = False
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6423156261444092R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox118.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox118.Style.Color = System.Drawing.Color.Navy
        Me.TextBox118.Style.Font.Bold = False
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "= Fields.Disc1doCabecalho"
        '
        'TextBox119
        '
        Me.TextBox119.Multiline = False
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6403372287750244R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox119.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Bold = False
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "= Fields.Disc2doCabecalho"
        '
        'TextBox120
        '
        Me.TextBox120.Multiline = False
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640000104904175R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox120.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox120.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox120.Style.Color = System.Drawing.Color.Navy
        Me.TextBox120.Style.Font.Bold = False
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.StyleName = ""
        Me.TextBox120.Value = "= Fields.Disc3doCabecalho"
        '
        'TextBox122
        '
        Me.TextBox122.Multiline = False
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640491008758545R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox122.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Bold = False
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.StyleName = ""
        Me.TextBox122.Value = "= Fields.Disc4doCabecalho"
        '
        'TextBox123
        '
        Me.TextBox123.Multiline = False
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6297471523284912R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox123.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Bold = False
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.StyleName = ""
        Me.TextBox123.Value = "= Fields.Disc5doCabecalho"
        '
        'TextBox127
        '
        Me.TextBox127.Multiline = False
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640275478363037R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox127.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox127.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox127.Style.Color = System.Drawing.Color.Navy
        Me.TextBox127.Style.Font.Bold = False
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.StyleName = ""
        Me.TextBox127.Value = "= Fields.Disc6doCabecalho"
        '
        'TextBox228
        '
        Me.TextBox228.Multiline = False
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.629875421524048R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox228.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox228.Style.Color = System.Drawing.Color.Navy
        Me.TextBox228.Style.Font.Bold = False
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.StyleName = ""
        Me.TextBox228.Value = "= Fields.Disc7doCabecalho"
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9499993920326233R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox178.Style.Color = System.Drawing.Color.Navy
        Me.TextBox178.Style.Font.Bold = False
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "Nº Matric."
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.994149684906006R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox179.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox179.Style.Color = System.Drawing.Color.Navy
        Me.TextBox179.Style.Font.Bold = False
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "Nome"
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox180.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox180.Style.Color = System.Drawing.Color.Navy
        Me.TextBox180.Style.Font.Bold = False
        Me.TextBox180.Style.Font.Name = "Arial"
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox180.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "FJ"
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox181.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox181.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox181.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Bold = False
        Me.TextBox181.Style.Font.Name = "Arial"
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox181.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "FI"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox182.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox182.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox182.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox182.Style.Color = System.Drawing.Color.Navy
        Me.TextBox182.Style.Font.Bold = True
        Me.TextBox182.Style.Font.Name = "Arial"
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox182.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "CF"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox183.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox183.Style.Color = System.Drawing.Color.Navy
        Me.TextBox183.Style.Font.Bold = True
        Me.TextBox183.Style.Font.Name = "Arial"
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox183.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "CIF"
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox184.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox184.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox184.Style.Color = System.Drawing.Color.Navy
        Me.TextBox184.Style.Font.Bold = True
        Me.TextBox184.Style.Font.Name = "Arial"
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox184.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "AV"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox94.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Bold = False
        Me.TextBox94.Style.Font.Name = "Arial"
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox94.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox94.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "AL"
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox185.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox185.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox185.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox185.Style.Color = System.Drawing.Color.Navy
        Me.TextBox185.Style.Font.Bold = False
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "= Fields.Disc1"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.640000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox186.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Bold = False
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "= Fields.TipoFormacao1"
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox230.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox230.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox230.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox230.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox230.Style.Color = System.Drawing.Color.Navy
        Me.TextBox230.Style.Font.Bold = False
        Me.TextBox230.Style.Font.Name = "Arial"
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox230.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "FJ"
        '
        'TextBox234
        '
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox234.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox234.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox234.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox234.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox234.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox234.Style.Color = System.Drawing.Color.Navy
        Me.TextBox234.Style.Font.Bold = False
        Me.TextBox234.Style.Font.Name = "Arial"
        Me.TextBox234.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox234.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox234.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox234.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox234.Value = "FI"
        '
        'TextBox242
        '
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox242.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox242.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox242.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox242.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox242.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox242.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox242.Style.Color = System.Drawing.Color.Navy
        Me.TextBox242.Style.Font.Bold = True
        Me.TextBox242.Style.Font.Name = "Arial"
        Me.TextBox242.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox242.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox242.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox242.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox242.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox242.Value = "CF"
        '
        'TextBox248
        '
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox248.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox248.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox248.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox248.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox248.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox248.Style.Color = System.Drawing.Color.Navy
        Me.TextBox248.Style.Font.Bold = True
        Me.TextBox248.Style.Font.Name = "Arial"
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox248.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox248.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = "CIF"
        '
        'TextBox252
        '
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox252.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox252.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox252.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox252.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox252.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.TextBox252.Style.Color = System.Drawing.Color.Navy
        Me.TextBox252.Style.Font.Bold = True
        Me.TextBox252.Style.Font.Name = "Arial"
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox252.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox252.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.Value = "AV"
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox95.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox95.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Bold = False
        Me.TextBox95.Style.Font.Name = "Arial"
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox95.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox95.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "AL"
        '
        'TextBox438
        '
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox438.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox438.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox438.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox438.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox438.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox438.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox438.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox438.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox438.Style.Color = System.Drawing.Color.Navy
        Me.TextBox438.Style.Font.Bold = False
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox438.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = "= Fields.Disc2"
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox187.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
End Namespace
