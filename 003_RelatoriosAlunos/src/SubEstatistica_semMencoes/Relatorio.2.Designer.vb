Namespace Relatorios.Alunos.SubEstatistica_semMencoes
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox233 = New Telerik.Reporting.TextBox
        Me.cab1 = New Telerik.Reporting.TextBox
        Me.cab2 = New Telerik.Reporting.TextBox
        Me.cab3 = New Telerik.Reporting.TextBox
        Me.cab4 = New Telerik.Reporting.TextBox
        Me.cab5 = New Telerik.Reporting.TextBox
        Me.cab6 = New Telerik.Reporting.TextBox
        Me.cab7 = New Telerik.Reporting.TextBox
        Me.cab8 = New Telerik.Reporting.TextBox
        Me.cab9 = New Telerik.Reporting.TextBox
        Me.cab10 = New Telerik.Reporting.TextBox
        Me.TextBox274 = New Telerik.Reporting.TextBox
        Me.TextBox275 = New Telerik.Reporting.TextBox
        Me.TextBox276 = New Telerik.Reporting.TextBox
        Me.TextBox277 = New Telerik.Reporting.TextBox
        Me.TextBox278 = New Telerik.Reporting.TextBox
        Me.TextBox279 = New Telerik.Reporting.TextBox
        Me.TextBox280 = New Telerik.Reporting.TextBox
        Me.TextBox281 = New Telerik.Reporting.TextBox
        Me.TextBox282 = New Telerik.Reporting.TextBox
        Me.TextBox283 = New Telerik.Reporting.TextBox
        Me.TextBox284 = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table8 = New Telerik.Reporting.Table
        Me.TextBox222 = New Telerik.Reporting.TextBox
        Me.TextBox223 = New Telerik.Reporting.TextBox
        Me.TextBox224 = New Telerik.Reporting.TextBox
        Me.TextBox225 = New Telerik.Reporting.TextBox
        Me.TextBox226 = New Telerik.Reporting.TextBox
        Me.TextBox227 = New Telerik.Reporting.TextBox
        Me.TextBox228 = New Telerik.Reporting.TextBox
        Me.TextBox229 = New Telerik.Reporting.TextBox
        Me.TextBox230 = New Telerik.Reporting.TextBox
        Me.TextBox231 = New Telerik.Reporting.TextBox
        Me.TextBox232 = New Telerik.Reporting.TextBox
        Me.Table10 = New Telerik.Reporting.Table
        Me.TextBox240 = New Telerik.Reporting.TextBox
        Me.TextBox241 = New Telerik.Reporting.TextBox
        Me.TextBox243 = New Telerik.Reporting.TextBox
        Me.TextBox244 = New Telerik.Reporting.TextBox
        Me.TextBox245 = New Telerik.Reporting.TextBox
        Me.TextBox246 = New Telerik.Reporting.TextBox
        Me.TextBox247 = New Telerik.Reporting.TextBox
        Me.TextBox248 = New Telerik.Reporting.TextBox
        Me.TextBox249 = New Telerik.Reporting.TextBox
        Me.TextBox250 = New Telerik.Reporting.TextBox
        Me.TextBox251 = New Telerik.Reporting.TextBox
        Me.TextBox252 = New Telerik.Reporting.TextBox
        Me.TextBox253 = New Telerik.Reporting.TextBox
        Me.TextBox254 = New Telerik.Reporting.TextBox
        Me.TextBox255 = New Telerik.Reporting.TextBox
        Me.TextBox256 = New Telerik.Reporting.TextBox
        Me.TextBox257 = New Telerik.Reporting.TextBox
        Me.TextBox258 = New Telerik.Reporting.TextBox
        Me.TextBox259 = New Telerik.Reporting.TextBox
        Me.TextBox260 = New Telerik.Reporting.TextBox
        Me.TextBox261 = New Telerik.Reporting.TextBox
        Me.TextBox262 = New Telerik.Reporting.TextBox
        Me.TextBox263 = New Telerik.Reporting.TextBox
        Me.TextBox264 = New Telerik.Reporting.TextBox
        Me.TextBox265 = New Telerik.Reporting.TextBox
        Me.TextBox266 = New Telerik.Reporting.TextBox
        Me.TextBox267 = New Telerik.Reporting.TextBox
        Me.TextBox268 = New Telerik.Reporting.TextBox
        Me.TextBox269 = New Telerik.Reporting.TextBox
        Me.TextBox270 = New Telerik.Reporting.TextBox
        Me.TextBox271 = New Telerik.Reporting.TextBox
        Me.TextBox272 = New Telerik.Reporting.TextBox
        Me.TextBox273 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox233
        '
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3501782417297363R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox233.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox233.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox233.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox233.Style.Color = System.Drawing.Color.Navy
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox233.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox233.Value = "Niveis/Menções"
        '
        'cab1
        '
        Me.cab1.Multiline = False
        Me.cab1.Name = "cab1"
        Me.cab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab1.Style.Color = System.Drawing.Color.Navy
        Me.cab1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab2
        '
        Me.cab2.Multiline = False
        Me.cab2.Name = "cab2"
        Me.cab2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab2.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab2.Style.Color = System.Drawing.Color.Navy
        Me.cab2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab3
        '
        Me.cab3.Multiline = False
        Me.cab3.Name = "cab3"
        Me.cab3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab3.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab3.Style.Color = System.Drawing.Color.Navy
        Me.cab3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab4
        '
        Me.cab4.Multiline = False
        Me.cab4.Name = "cab4"
        Me.cab4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab4.Style.Color = System.Drawing.Color.Navy
        Me.cab4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab5
        '
        Me.cab5.Multiline = False
        Me.cab5.Name = "cab5"
        Me.cab5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab5.Style.Color = System.Drawing.Color.Navy
        Me.cab5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab6
        '
        Me.cab6.Multiline = False
        Me.cab6.Name = "cab6"
        Me.cab6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab6.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab6.Style.Color = System.Drawing.Color.Navy
        Me.cab6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab7
        '
        Me.cab7.Multiline = False
        Me.cab7.Name = "cab7"
        Me.cab7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab7.Style.Color = System.Drawing.Color.Navy
        Me.cab7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab8
        '
        Me.cab8.Multiline = False
        Me.cab8.Name = "cab8"
        Me.cab8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab8.Style.Color = System.Drawing.Color.Navy
        Me.cab8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab9
        '
        Me.cab9.Multiline = False
        Me.cab9.Name = "cab9"
        Me.cab9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab9.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab9.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab9.Style.Color = System.Drawing.Color.Navy
        Me.cab9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'cab10
        '
        Me.cab10.Multiline = False
        Me.cab10.Name = "cab10"
        Me.cab10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cab10.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.cab10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.cab10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.cab10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.cab10.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.cab10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.cab10.Style.Color = System.Drawing.Color.Navy
        Me.cab10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.cab10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cab10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox274
        '
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox274.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.Color = System.Drawing.Color.Navy
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "Total de Negativas"
        '
        'TextBox275
        '
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox275.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox275.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.Color = System.Drawing.Color.Black
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.TN_Disc1"
        '
        'TextBox276
        '
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox276.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox276.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.Color = System.Drawing.Color.Black
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = "= Fields.TN_Disc2"
        '
        'TextBox277
        '
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox277.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox277.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox277.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.Color = System.Drawing.Color.Black
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = "= Fields.TN_Disc3"
        '
        'TextBox278
        '
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox278.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox278.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox278.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.Color = System.Drawing.Color.Black
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = "= Fields.TN_Disc4"
        '
        'TextBox279
        '
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox279.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox279.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.Color = System.Drawing.Color.Black
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "= Fields.TN_Disc5"
        '
        'TextBox280
        '
        Me.TextBox280.Name = "TextBox280"
        Me.TextBox280.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox280.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox280.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.Color = System.Drawing.Color.Black
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.Value = "= Fields.TN_Disc6"
        '
        'TextBox281
        '
        Me.TextBox281.Name = "TextBox281"
        Me.TextBox281.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox281.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox281.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox281.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox281.Style.Color = System.Drawing.Color.Black
        Me.TextBox281.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox281.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox281.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox281.Value = "= Fields.TN_Disc7"
        '
        'TextBox282
        '
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox282.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.Color = System.Drawing.Color.Black
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "= Fields.TN_Disc8"
        '
        'TextBox283
        '
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.Color = System.Drawing.Color.Black
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "= Fields.TN_Disc9"
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.Color = System.Drawing.Color.Black
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "= Fields.TN_Disc10"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(2.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8, Me.Table10})
        Me.detail.Name = "detail"
        '
        'Table8
        '
        Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Niveis"))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.350176811218262R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5600003004074097R)))
        Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table8.Body.SetCellContent(0, 0, Me.TextBox222)
        Me.Table8.Body.SetCellContent(0, 1, Me.TextBox223)
        Me.Table8.Body.SetCellContent(0, 2, Me.TextBox224)
        Me.Table8.Body.SetCellContent(0, 3, Me.TextBox225)
        Me.Table8.Body.SetCellContent(0, 4, Me.TextBox226)
        Me.Table8.Body.SetCellContent(0, 5, Me.TextBox227)
        Me.Table8.Body.SetCellContent(0, 6, Me.TextBox228)
        Me.Table8.Body.SetCellContent(0, 7, Me.TextBox229)
        Me.Table8.Body.SetCellContent(0, 8, Me.TextBox230)
        Me.Table8.Body.SetCellContent(0, 9, Me.TextBox231)
        Me.Table8.Body.SetCellContent(0, 10, Me.TextBox232)
        TableGroup1.ReportItem = Me.TextBox233
        TableGroup9.ReportItem = Me.cab1
        TableGroup10.ReportItem = Me.cab2
        TableGroup11.Name = "Group1"
        TableGroup11.ReportItem = Me.cab3
        TableGroup12.Name = "Group2"
        TableGroup12.ReportItem = Me.cab4
        TableGroup13.Name = "Group3"
        TableGroup13.ReportItem = Me.cab5
        TableGroup14.Name = "Group4"
        TableGroup14.ReportItem = Me.cab6
        TableGroup15.Name = "Group5"
        TableGroup15.ReportItem = Me.cab7
        TableGroup16.Name = "Group6"
        TableGroup16.ReportItem = Me.cab8
        TableGroup17.Name = "Group7"
        TableGroup17.ReportItem = Me.cab9
        TableGroup27.Name = "Group8"
        TableGroup27.ReportItem = Me.cab10
        Me.Table8.ColumnGroups.Add(TableGroup1)
        Me.Table8.ColumnGroups.Add(TableGroup9)
        Me.Table8.ColumnGroups.Add(TableGroup10)
        Me.Table8.ColumnGroups.Add(TableGroup11)
        Me.Table8.ColumnGroups.Add(TableGroup12)
        Me.Table8.ColumnGroups.Add(TableGroup13)
        Me.Table8.ColumnGroups.Add(TableGroup14)
        Me.Table8.ColumnGroups.Add(TableGroup15)
        Me.Table8.ColumnGroups.Add(TableGroup16)
        Me.Table8.ColumnGroups.Add(TableGroup17)
        Me.Table8.ColumnGroups.Add(TableGroup27)
        Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox222, Me.TextBox223, Me.TextBox224, Me.TextBox225, Me.TextBox226, Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.cab1, Me.cab2, Me.cab3, Me.cab4, Me.cab5, Me.cab6, Me.cab7, Me.cab8, Me.cab9, Me.cab10})
        Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3599998950958252R), Telerik.Reporting.Drawing.Unit.Cm(1.0299999713897705R))
        Me.Table8.Name = "Table8"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "DetailGroup"
        Me.Table8.RowGroups.Add(TableGroup3)
        Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.950176239013672R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox222
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.StopIfTrue = True
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3501782417297363R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "= Fields.Niveis"
        '
        'TextBox223
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule3.StopIfTrue = True
        FormattingRule3.Style.Color = System.Drawing.Color.Navy
        FormattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600001811981201R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "= Fields.Disc1"
        '
        'TextBox224
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.StopIfTrue = True
        FormattingRule5.Style.Color = System.Drawing.Color.Navy
        FormattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        FormattingRule5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox224.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox224.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.Value = "= Fields.Disc2"
        '
        'TextBox225
        '
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox225.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "= Fields.Disc3"
        '
        'TextBox226
        '
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox226.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.Value = "= Fields.Disc4"
        '
        'TextBox227
        '
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox227.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox227.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox227.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.Value = "= Fields.Disc5"
        '
        'TextBox228
        '
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "= Fields.Disc6"
        '
        'TextBox229
        '
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox229.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "= Fields.Disc7"
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox230.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox230.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "= Fields.Disc8"
        '
        'TextBox231
        '
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox231.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox231.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox231.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox231.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox231.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox231.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox231.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox231.Value = "= Fields.Disc9"
        '
        'TextBox232
        '
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox232.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox232.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox232.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox232.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox232.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox232.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox232.Value = "= Fields.Disc10"
        '
        'Table10
        '
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Percentagens"))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.34771203994751R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999704360962R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999704360962R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)))
        Me.Table10.Body.SetCellContent(0, 0, Me.TextBox240)
        Me.Table10.Body.SetCellContent(0, 1, Me.TextBox241)
        Me.Table10.Body.SetCellContent(0, 2, Me.TextBox243)
        Me.Table10.Body.SetCellContent(0, 3, Me.TextBox244)
        Me.Table10.Body.SetCellContent(0, 4, Me.TextBox245)
        Me.Table10.Body.SetCellContent(0, 5, Me.TextBox246)
        Me.Table10.Body.SetCellContent(0, 6, Me.TextBox247)
        Me.Table10.Body.SetCellContent(0, 7, Me.TextBox248)
        Me.Table10.Body.SetCellContent(0, 8, Me.TextBox249)
        Me.Table10.Body.SetCellContent(0, 9, Me.TextBox250)
        Me.Table10.Body.SetCellContent(0, 10, Me.TextBox251)
        Me.Table10.Body.SetCellContent(1, 0, Me.TextBox252)
        Me.Table10.Body.SetCellContent(1, 1, Me.TextBox253)
        Me.Table10.Body.SetCellContent(1, 2, Me.TextBox254)
        Me.Table10.Body.SetCellContent(1, 3, Me.TextBox255)
        Me.Table10.Body.SetCellContent(1, 4, Me.TextBox256)
        Me.Table10.Body.SetCellContent(1, 5, Me.TextBox257)
        Me.Table10.Body.SetCellContent(1, 6, Me.TextBox258)
        Me.Table10.Body.SetCellContent(1, 7, Me.TextBox259)
        Me.Table10.Body.SetCellContent(1, 8, Me.TextBox260)
        Me.Table10.Body.SetCellContent(1, 9, Me.TextBox261)
        Me.Table10.Body.SetCellContent(1, 10, Me.TextBox262)
        Me.Table10.Body.SetCellContent(2, 0, Me.TextBox263)
        Me.Table10.Body.SetCellContent(2, 1, Me.TextBox264)
        Me.Table10.Body.SetCellContent(2, 2, Me.TextBox265)
        Me.Table10.Body.SetCellContent(2, 3, Me.TextBox266)
        Me.Table10.Body.SetCellContent(2, 4, Me.TextBox267)
        Me.Table10.Body.SetCellContent(2, 5, Me.TextBox268)
        Me.Table10.Body.SetCellContent(2, 6, Me.TextBox269)
        Me.Table10.Body.SetCellContent(2, 7, Me.TextBox270)
        Me.Table10.Body.SetCellContent(2, 8, Me.TextBox271)
        Me.Table10.Body.SetCellContent(2, 9, Me.TextBox272)
        Me.Table10.Body.SetCellContent(2, 10, Me.TextBox273)
        TableGroup18.ReportItem = Me.TextBox274
        TableGroup19.ReportItem = Me.TextBox275
        TableGroup20.ReportItem = Me.TextBox276
        TableGroup21.Name = "Group1"
        TableGroup21.ReportItem = Me.TextBox277
        TableGroup22.Name = "Group2"
        TableGroup22.ReportItem = Me.TextBox278
        TableGroup23.Name = "Group3"
        TableGroup23.ReportItem = Me.TextBox279
        TableGroup24.Name = "Group4"
        TableGroup24.ReportItem = Me.TextBox280
        TableGroup25.Name = "Group5"
        TableGroup25.ReportItem = Me.TextBox281
        TableGroup26.Name = "Group6"
        TableGroup26.ReportItem = Me.TextBox282
        TableGroup7.Name = "Group7"
        TableGroup7.ReportItem = Me.TextBox283
        TableGroup8.Name = "Group8"
        TableGroup8.ReportItem = Me.TextBox284
        Me.Table10.ColumnGroups.Add(TableGroup18)
        Me.Table10.ColumnGroups.Add(TableGroup19)
        Me.Table10.ColumnGroups.Add(TableGroup20)
        Me.Table10.ColumnGroups.Add(TableGroup21)
        Me.Table10.ColumnGroups.Add(TableGroup22)
        Me.Table10.ColumnGroups.Add(TableGroup23)
        Me.Table10.ColumnGroups.Add(TableGroup24)
        Me.Table10.ColumnGroups.Add(TableGroup25)
        Me.Table10.ColumnGroups.Add(TableGroup26)
        Me.Table10.ColumnGroups.Add(TableGroup7)
        Me.Table10.ColumnGroups.Add(TableGroup8)
        Me.Table10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox240, Me.TextBox241, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox248, Me.TextBox249, Me.TextBox250, Me.TextBox251, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284})
        Me.Table10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(2.0302000045776367R))
        Me.Table10.Name = "Table10"
        TableGroup2.Name = "Group15"
        TableGroup4.Name = "Group16"
        TableGroup5.Name = "Group17"
        TableGroup6.ChildGroups.Add(TableGroup2)
        TableGroup6.ChildGroups.Add(TableGroup4)
        TableGroup6.ChildGroups.Add(TableGroup5)
        TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup6.Name = "DetailGroup"
        Me.Table10.RowGroups.Add(TableGroup6)
        Me.Table10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.947711944580078R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'TextBox240
        '
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox240.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox240.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox240.Style.Color = System.Drawing.Color.Navy
        Me.TextBox240.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox240.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox240.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox240.Value = "Total de Positivas"
        '
        'TextBox241
        '
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox241.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox241.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox241.Style.Color = System.Drawing.Color.Black
        Me.TextBox241.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox241.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox241.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox241.Value = "= Fields.TP_Disc1"
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox243.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox243.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox243.Style.Color = System.Drawing.Color.Black
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "= Fields.TP_Disc2"
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox244.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox244.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox244.Style.Color = System.Drawing.Color.Black
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox244.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "= Fields.TP_Disc3"
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox245.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox245.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox245.Style.Color = System.Drawing.Color.Black
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "= Fields.TP_Disc4"
        '
        'TextBox246
        '
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox246.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox246.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox246.Style.Color = System.Drawing.Color.Black
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox246.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Fields.TP_Disc5"
        '
        'TextBox247
        '
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox247.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox247.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox247.Style.Color = System.Drawing.Color.Black
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.TP_Disc6"
        '
        'TextBox248
        '
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox248.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.Color = System.Drawing.Color.Black
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = "= Fields.TP_Disc7"
        '
        'TextBox249
        '
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.Color = System.Drawing.Color.Black
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "= Fields.TP_Disc8"
        '
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.Color = System.Drawing.Color.Black
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "= Fields.TP_Disc9"
        '
        'TextBox251
        '
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.Color = System.Drawing.Color.Black
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.Value = "= Fields.TP_Disc10"
        '
        'TextBox252
        '
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox252.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox252.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox252.Style.Color = System.Drawing.Color.Navy
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox252.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox252.Value = "Percentagem de Negativas"
        '
        'TextBox253
        '
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox253.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox253.Style.Color = System.Drawing.Color.Navy
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "= Fields.PN_Disc1"
        '
        'TextBox254
        '
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.Color = System.Drawing.Color.Navy
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "= Fields.PN_Disc2"
        '
        'TextBox255
        '
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.Color = System.Drawing.Color.Navy
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "= Fields.PN_Disc3"
        '
        'TextBox256
        '
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.Color = System.Drawing.Color.Navy
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.PN_Disc4"
        '
        'TextBox257
        '
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox257.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.Color = System.Drawing.Color.Navy
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Fields.PN_Disc5"
        '
        'TextBox258
        '
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.Color = System.Drawing.Color.Navy
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Fields.PN_Disc6"
        '
        'TextBox259
        '
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox259.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.Color = System.Drawing.Color.Navy
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.PN_Disc7"
        '
        'TextBox260
        '
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.Color = System.Drawing.Color.Navy
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.PN_Disc8"
        '
        'TextBox261
        '
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.Color = System.Drawing.Color.Navy
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "= Fields.PN_Disc9"
        '
        'TextBox262
        '
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox262.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.Color = System.Drawing.Color.Navy
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "= Fields.PN_Disc10"
        '
        'TextBox263
        '
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3477087020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox263.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.Color = System.Drawing.Color.Navy
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "Percentagem de Positivas"
        '
        'TextBox264
        '
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.Color = System.Drawing.Color.Navy
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "= Fields.PP_Disc1"
        '
        'TextBox265
        '
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox265.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox265.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox265.Style.Color = System.Drawing.Color.Navy
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox265.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "= Fields.PP_Disc2"
        '
        'TextBox266
        '
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox266.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox266.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox266.Style.Color = System.Drawing.Color.Navy
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox266.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "= Fields.PP_Disc3"
        '
        'TextBox267
        '
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox267.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox267.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox267.Style.Color = System.Drawing.Color.Navy
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox267.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "= Fields.PP_Disc4"
        '
        'TextBox268
        '
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox268.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox268.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox268.Style.Color = System.Drawing.Color.Navy
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "= Fields.PP_Disc5"
        '
        'TextBox269
        '
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox269.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox269.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox269.Style.Color = System.Drawing.Color.Navy
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox269.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "= Fields.PP_Disc6"
        '
        'TextBox270
        '
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.559999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox270.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox270.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox270.Style.Color = System.Drawing.Color.Navy
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "= Fields.PP_Disc7"
        '
        'TextBox271
        '
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox271.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox271.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox271.Style.Color = System.Drawing.Color.Navy
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox271.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "= Fields.PP_Disc8"
        '
        'TextBox272
        '
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox272.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "= Fields.PP_Disc9"
        '
        'TextBox273
        '
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox273.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox273.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox273.Style.Color = System.Drawing.Color.Navy
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.PP_Disc10"
        '
        'Relatorio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "SubEstatistica_semMencoes"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
