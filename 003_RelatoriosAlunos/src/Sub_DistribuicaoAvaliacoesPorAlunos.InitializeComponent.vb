Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class Sub_DistribuicaoAvaliacoesPorAlunos
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group41 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule16 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.txtCab1 = New Telerik.Reporting.TextBox()
        Me.txtCab2 = New Telerik.Reporting.TextBox()
        Me.txtCab3 = New Telerik.Reporting.TextBox()
        Me.txtCab4 = New Telerik.Reporting.TextBox()
        Me.txtCab5 = New Telerik.Reporting.TextBox()
        Me.txtCab6 = New Telerik.Reporting.TextBox()
        Me.txtCab7 = New Telerik.Reporting.TextBox()
        Me.txtCab8 = New Telerik.Reporting.TextBox()
        Me.txtCab9 = New Telerik.Reporting.TextBox()
        Me.txtCab10 = New Telerik.Reporting.TextBox()
        Me.txtCab11 = New Telerik.Reporting.TextBox()
        Me.txtCab12 = New Telerik.Reporting.TextBox()
        Me.txtCab13 = New Telerik.Reporting.TextBox()
        Me.txtCab14 = New Telerik.Reporting.TextBox()
        Me.txtCab15 = New Telerik.Reporting.TextBox()
        Me.txtCab16 = New Telerik.Reporting.TextBox()
        Me.txtCab17 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.Table11 = New Telerik.Reporting.Table()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.TextBox293 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox301 = New Telerik.Reporting.TextBox()
        Me.TextBox302 = New Telerik.Reporting.TextBox()
        Me.TextBox300 = New Telerik.Reporting.TextBox()
        Me.TextBox306 = New Telerik.Reporting.TextBox()
        Me.TextBox307 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9104156494140625R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox79.Style.Color = System.Drawing.Color.Navy
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtCab1
        '
        Me.txtCab1.Angle = 270R
        Me.txtCab1.Name = "txtCab1"
        Me.txtCab1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab1.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab1.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab1.Style.Color = System.Drawing.Color.Navy
        Me.txtCab1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab1.Value = "=Fields.Disc1"
        '
        'txtCab2
        '
        Me.txtCab2.Angle = 270R
        Me.txtCab2.Name = "txtCab2"
        Me.txtCab2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab2.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab2.Style.Color = System.Drawing.Color.Navy
        Me.txtCab2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab2.Value = "=Fields.Disc2"
        '
        'txtCab3
        '
        Me.txtCab3.Angle = 270R
        Me.txtCab3.Name = "txtCab3"
        Me.txtCab3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab3.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab3.Style.Color = System.Drawing.Color.Navy
        Me.txtCab3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab3.StyleName = ""
        Me.txtCab3.Value = "=Fields.Disc3"
        '
        'txtCab4
        '
        Me.txtCab4.Angle = 270R
        Me.txtCab4.Name = "txtCab4"
        Me.txtCab4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab4.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab4.Style.Color = System.Drawing.Color.Navy
        Me.txtCab4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab4.StyleName = ""
        Me.txtCab4.Value = "=Fields.Disc4"
        '
        'txtCab5
        '
        Me.txtCab5.Angle = 270R
        Me.txtCab5.Name = "txtCab5"
        Me.txtCab5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab5.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab5.Style.Color = System.Drawing.Color.Navy
        Me.txtCab5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab5.StyleName = ""
        Me.txtCab5.Value = "=Fields.Disc5"
        '
        'txtCab6
        '
        Me.txtCab6.Angle = 270R
        Me.txtCab6.Name = "txtCab6"
        Me.txtCab6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab6.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab6.Style.Color = System.Drawing.Color.Navy
        Me.txtCab6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab6.StyleName = ""
        Me.txtCab6.Value = "=Fields.Disc6"
        '
        'txtCab7
        '
        Me.txtCab7.Angle = 270R
        Me.txtCab7.Name = "txtCab7"
        Me.txtCab7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab7.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab7.Style.Color = System.Drawing.Color.Navy
        Me.txtCab7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab7.StyleName = ""
        Me.txtCab7.Value = "=Fields.Disc7"
        '
        'txtCab8
        '
        Me.txtCab8.Angle = 270R
        Me.txtCab8.Name = "txtCab8"
        Me.txtCab8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab8.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab8.Style.Color = System.Drawing.Color.Navy
        Me.txtCab8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab8.StyleName = ""
        Me.txtCab8.Value = "=Fields.Disc8"
        '
        'txtCab9
        '
        Me.txtCab9.Angle = 270R
        Me.txtCab9.Name = "txtCab9"
        Me.txtCab9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab9.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab9.Style.Color = System.Drawing.Color.Navy
        Me.txtCab9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab9.StyleName = ""
        Me.txtCab9.Value = "=Fields.Disc9"
        '
        'txtCab10
        '
        Me.txtCab10.Angle = 270R
        Me.txtCab10.Name = "txtCab10"
        Me.txtCab10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab10.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab10.Style.Color = System.Drawing.Color.Navy
        Me.txtCab10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab10.StyleName = ""
        Me.txtCab10.Value = "=Fields.Disc10"
        '
        'txtCab11
        '
        Me.txtCab11.Angle = 270R
        Me.txtCab11.Name = "txtCab11"
        Me.txtCab11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab11.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab11.Style.Color = System.Drawing.Color.Navy
        Me.txtCab11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab11.StyleName = ""
        Me.txtCab11.Value = "=Fields.Disc11"
        '
        'txtCab12
        '
        Me.txtCab12.Angle = 270R
        Me.txtCab12.Name = "txtCab12"
        Me.txtCab12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab12.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab12.Style.Color = System.Drawing.Color.Navy
        Me.txtCab12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab12.StyleName = ""
        Me.txtCab12.Value = "=Fields.Disc12"
        '
        'txtCab13
        '
        Me.txtCab13.Angle = 270R
        Me.txtCab13.Name = "txtCab13"
        Me.txtCab13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab13.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab13.Style.Color = System.Drawing.Color.Navy
        Me.txtCab13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab13.StyleName = ""
        Me.txtCab13.Value = "=Fields.Disc13"
        '
        'txtCab14
        '
        Me.txtCab14.Angle = 270R
        Me.txtCab14.Name = "txtCab14"
        Me.txtCab14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab14.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab14.Style.Color = System.Drawing.Color.Navy
        Me.txtCab14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab14.StyleName = ""
        Me.txtCab14.Value = "=Fields.Disc14"
        '
        'txtCab15
        '
        Me.txtCab15.Angle = 270R
        Me.txtCab15.Name = "txtCab15"
        Me.txtCab15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab15.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab15.Style.Color = System.Drawing.Color.Navy
        Me.txtCab15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab15.StyleName = ""
        Me.txtCab15.Value = "=Fields.Disc15"
        '
        'txtCab16
        '
        Me.txtCab16.Angle = 270R
        Me.txtCab16.Name = "txtCab16"
        Me.txtCab16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab16.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab16.Style.Color = System.Drawing.Color.Navy
        Me.txtCab16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab16.StyleName = ""
        Me.txtCab16.TextWrap = True
        Me.txtCab16.Value = "=Fields.Disc16"
        '
        'txtCab17
        '
        Me.txtCab17.Angle = 270R
        Me.txtCab17.Name = "txtCab17"
        Me.txtCab17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.txtCab17.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.txtCab17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtCab17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCab17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.txtCab17.Style.Color = System.Drawing.Color.Navy
        Me.txtCab17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtCab17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCab17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCab17.StyleName = ""
        Me.txtCab17.Value = "=Fields.Disc17"
        '
        'TextBox115
        '
        Me.TextBox115.Angle = 270R
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox115.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox115.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Navy
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.StyleName = ""
        Me.TextBox115.Value = "MÉDIA"
        '
        'TextBox117
        '
        Me.TextBox117.Angle = 270R
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox117.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox117.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox117.Style.Color = System.Drawing.Color.Navy
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.StyleName = ""
        Me.TextBox117.Value = "NEGATIVAS"
        '
        'TextBox119
        '
        Me.TextBox119.Angle = 270R
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799999475479126R), Telerik.Reporting.Drawing.Unit.Cm(1.7903470993041992R))
        Me.TextBox119.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox119.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3R)
        Me.TextBox119.Style.Color = System.Drawing.Color.Navy
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.StyleName = ""
        Me.TextBox119.Value = "FALTAS"
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox121, Me.TextBox122, Me.Panel9})
        Me.groupHeaderSection4.KeepTogether = False
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Avaliacoes"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.9104156494140625R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox80)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox82)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox84)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox86)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox88)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox90)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox92)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox94)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox96)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox98)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox100)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox102)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox104)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox108)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox110)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox112)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox114)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox116)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox118)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox120)
        tableGroup6.Name = "tableGroup6"
        tableGroup6.ReportItem = Me.TextBox79
        tableGroup7.Name = "tableGroup7"
        tableGroup7.ReportItem = Me.txtCab1
        tableGroup8.Name = "tableGroup8"
        tableGroup8.ReportItem = Me.txtCab2
        group16.Name = "group16"
        group16.ReportItem = Me.txtCab3
        group17.Name = "group17"
        group17.ReportItem = Me.txtCab4
        group18.Name = "group18"
        group18.ReportItem = Me.txtCab5
        group19.Name = "group19"
        group19.ReportItem = Me.txtCab6
        group20.Name = "group20"
        group20.ReportItem = Me.txtCab7
        group21.Name = "group21"
        group21.ReportItem = Me.txtCab8
        group22.Name = "group22"
        group22.ReportItem = Me.txtCab9
        group23.Name = "group23"
        group23.ReportItem = Me.txtCab10
        group24.Name = "group24"
        group24.ReportItem = Me.txtCab11
        group25.Name = "group25"
        group25.ReportItem = Me.txtCab12
        group26.Name = "group26"
        group26.ReportItem = Me.txtCab13
        group27.Name = "group27"
        group27.ReportItem = Me.txtCab14
        group28.Name = "group28"
        group28.ReportItem = Me.txtCab15
        group29.Name = "group29"
        group29.ReportItem = Me.txtCab16
        group30.Name = "group30"
        group30.ReportItem = Me.txtCab17
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox115
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox117
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox119
        Me.Table3.ColumnGroups.Add(tableGroup6)
        Me.Table3.ColumnGroups.Add(tableGroup7)
        Me.Table3.ColumnGroups.Add(tableGroup8)
        Me.Table3.ColumnGroups.Add(group16)
        Me.Table3.ColumnGroups.Add(group17)
        Me.Table3.ColumnGroups.Add(group18)
        Me.Table3.ColumnGroups.Add(group19)
        Me.Table3.ColumnGroups.Add(group20)
        Me.Table3.ColumnGroups.Add(group21)
        Me.Table3.ColumnGroups.Add(group22)
        Me.Table3.ColumnGroups.Add(group23)
        Me.Table3.ColumnGroups.Add(group24)
        Me.Table3.ColumnGroups.Add(group25)
        Me.Table3.ColumnGroups.Add(group26)
        Me.Table3.ColumnGroups.Add(group27)
        Me.Table3.ColumnGroups.Add(group28)
        Me.Table3.ColumnGroups.Add(group29)
        Me.Table3.ColumnGroups.Add(group30)
        Me.Table3.ColumnGroups.Add(group31)
        Me.Table3.ColumnGroups.Add(group32)
        Me.Table3.ColumnGroups.Add(group33)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox86, Me.TextBox88, Me.TextBox90, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox102, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox114, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox79, Me.txtCab1, Me.txtCab2, Me.txtCab3, Me.txtCab4, Me.txtCab5, Me.txtCab6, Me.txtCab7, Me.txtCab8, Me.txtCab9, Me.txtCab10, Me.txtCab11, Me.txtCab12, Me.txtCab13, Me.txtCab14, Me.txtCab15, Me.txtCab16, Me.txtCab17, Me.TextBox115, Me.TextBox117, Me.TextBox119})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Table3.Name = "Table3"
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup2"
        Me.Table3.RowGroups.Add(detailTableGroup2)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.910400390625R), Telerik.Reporting.Drawing.Unit.Cm(2.290347099304199R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Table3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'formattingRule13
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule14
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox80
        '
        Me.TextBox80.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9104156494140625R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox80.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "=Fields.Aluno"
        '
        'TextBox82
        '
        Me.TextBox82.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox82.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "=Fields.NotaDisc1"
        '
        'TextBox84
        '
        Me.TextBox84.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox84.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "=Fields.NotaDisc2"
        '
        'TextBox86
        '
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.NotaDisc3"
        '
        'TextBox88
        '
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.StyleName = ""
        Me.TextBox88.Value = "=Fields.NotaDisc4"
        '
        'TextBox90
        '
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.StyleName = ""
        Me.TextBox90.Value = "=Fields.NotaDisc5"
        '
        'TextBox92
        '
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "=Fields.NotaDisc6"
        '
        'TextBox94
        '
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "=Fields.NotaDisc7"
        '
        'TextBox96
        '
        Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.StyleName = ""
        Me.TextBox96.Value = "=Fields.NotaDisc8"
        '
        'TextBox98
        '
        Me.TextBox98.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.StyleName = ""
        Me.TextBox98.Value = "=Fields.NotaDisc9"
        '
        'TextBox100
        '
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.StyleName = ""
        Me.TextBox100.Value = "=Fields.NotaDisc10"
        '
        'TextBox102
        '
        Me.TextBox102.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.StyleName = ""
        Me.TextBox102.Value = "=Fields.NotaDisc11"
        '
        'TextBox104
        '
        Me.TextBox104.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.StyleName = ""
        Me.TextBox104.Value = "=Fields.NotaDisc12"
        '
        'TextBox106
        '
        Me.TextBox106.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "=Fields.NotaDisc13"
        '
        'TextBox108
        '
        Me.TextBox108.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.StyleName = ""
        Me.TextBox108.Value = "=Fields.NotaDisc14"
        '
        'TextBox110
        '
        Me.TextBox110.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=Fields.NotaDisc15"
        '
        'TextBox112
        '
        Me.TextBox112.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.StyleName = ""
        Me.TextBox112.Value = "=Fields.NotaDisc16"
        '
        'TextBox114
        '
        Me.TextBox114.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.Value = "=Fields.NotaDisc17"
        '
        'TextBox116
        '
        Me.TextBox116.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13, formattingRule14})
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=Fields.Media"
        '
        'formattingRule3
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule4
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table3"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox118
        '
        Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.Value = "=Fields.NumNegativas"
        '
        'TextBox120
        '
        Me.TextBox120.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox120.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.StyleName = ""
        Me.TextBox120.Value = "=Fields.Faltas"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6905505657196045R))
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9454511404037476R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox121.Style.Color = System.Drawing.Color.Gray
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "Nº alunos - {Fields.Dados.NumAlunos}"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9456511735916138R), Telerik.Reporting.Drawing.Unit.Cm(2.6905477046966553R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.510098457336426R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox122.Style.Color = System.Drawing.Color.Gray
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "= Fields.Dados.AlunosGenero"
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox123, Me.TextBox124, Me.TextBox125, Me.TextBox126, Me.TextBox129, Me.TextBox132, Me.TextBox135, Me.TextBox138, Me.TextBox141, Me.TextBox144, Me.Panel10, Me.TextBox147, Me.TextBox150, Me.Panel11, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.47748601436615R))
        '
        'TextBox123
        '
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.28957512974739075R), Telerik.Reporting.Drawing.Unit.Cm(0.00009904649050440639R))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox123.Style.Color = System.Drawing.Color.Gray
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "Média Turma"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.28957512974739075R), Telerik.Reporting.Drawing.Unit.Cm(0.5190940499305725R))
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6208407878875732R), Telerik.Reporting.Drawing.Unit.Cm(0.4105542004108429R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox124.Style.Color = System.Drawing.Color.Gray
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "Média Ano"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.28957512974739075R), Telerik.Reporting.Drawing.Unit.Cm(0.9999023079872131R))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.620840311050415R), Telerik.Reporting.Drawing.Unit.Cm(0.4163828194141388R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox125.Style.Color = System.Drawing.Color.Gray
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "Desvio"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.910616397857666R), Telerik.Reporting.Drawing.Unit.Cm(0.00009904649050440639R))
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999985814094543R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT1"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7108163833618164R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT2"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.511015892028809R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT3"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.311214923858643R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT4"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.111216068267822R), Telerik.Reporting.Drawing.Unit.Cm(0.00010173797636525705R))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT5"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.910613059997559R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT6"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.711215019226074R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT7"
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox143, Me.TextBox140, Me.TextBox137, Me.TextBox134, Me.TextBox131, Me.TextBox128, Me.TextBox146, Me.TextBox151, Me.TextBox152, Me.TextBox153, Me.TextBox154, Me.TextBox155, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox161})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9106156826019287R), Telerik.Reporting.Drawing.Unit.Cm(1.0057309865951538R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399991989135742R), Telerik.Reporting.Drawing.Unit.Cm(0.4105541706085205R))
        '
        'TextBox143
        '
        Me.TextBox143.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.001157283782959R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.798238217830658R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox143.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D6"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.208008050918579R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7925915122032166R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D5"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.407809019088745R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999989986419678R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D4"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8076096773147583R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D3"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8014771938323975R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.798321545124054R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D2"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D1"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800598621368408R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D7"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.599996566772461R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox151.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox151.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox151.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D8"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.399595260620117R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D9"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199193954467773R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox153.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox153.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox153.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D10"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.00059700012207R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D11"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.800594329833984R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D12"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.599993705749512R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D13"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.400593757629395R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D14"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200592994689941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D15"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.999992370605469R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D16"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800592422485352R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.Value = "=Fields.Dados.DistribAvaliacoesPAluno_D17"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.599991798400879R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "=Fields.Dados.DistribAvaliacoesPAluno_DMedia"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.510612487792969R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT8"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.310211181640625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT9"
        '
        'Panel11
        '
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox149, Me.TextBox148, Me.TextBox145, Me.TextBox142, Me.TextBox139, Me.TextBox136, Me.TextBox133, Me.TextBox130, Me.TextBox127, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.910616397857666R), Telerik.Reporting.Drawing.Unit.Cm(0.5190945863723755R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.399989128112793R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        '
        'TextBox149
        '
        Me.TextBox149.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.403016567230225R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA9"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.602075576782227R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA8"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800754547119141R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7986401319503784R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA7"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.001156806945801R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA6"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2015583515167236R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox139.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA5"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.407808303833008R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7921878099441528R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA4"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6003997325897217R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA3"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002995848655701R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7996988892555237R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA2"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999994158744812R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA1"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.202614784240723R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7967789769172668R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA10"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.00059700012207R), Telerik.Reporting.Drawing.Unit.Cm(0.00009904649050440639R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA11"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.80019474029541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA12"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.59979248046875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA13"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.400593757629395R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA14"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200592994689941R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA15"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.000593185424805R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA16"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800592422485352R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993966937065125R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MA17"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.600190162658691R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7974668741226196R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MAMedia"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.111212730407715R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT10"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.911213874816895R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT11"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.711212158203125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT12"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.520824432373047R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT13"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.320422172546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT14"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.120022773742676R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT15"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.919620513916016R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT16"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.719221115112305R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7911881804466248R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MT17"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.510608673095703R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8102174997329712R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "=Fields.Dados.DistribAvaliacoesPAluno_MTMedia"
        '
        'Table11
        '
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123R)))
        Me.Table11.Body.SetCellContent(0, 0, Me.Panel17)
        tableGroup18.Name = "tableGroup18"
        Me.Table11.ColumnGroups.Add(tableGroup18)
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel17})
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5128675699234009R), Telerik.Reporting.Drawing.Unit.Cm(44.70000457763672R))
        Me.Table11.Name = "Table11"
        detailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup6.Name = "detailTableGroup6"
        Me.Table11.RowGroups.Add(detailTableGroup6)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123R))
        '
        'Panel17
        '
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123R))
        Me.Panel17.StyleName = ""
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.7672916650772095R))
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox76.StyleName = ""
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox301.StyleName = ""
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.StyleName = ""
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.StyleName = ""
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox306.StyleName = ""
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox307.StyleName = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatorioEB135_RFP.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'group41
        '
        group41.GroupHeader = Me.groupHeaderSection4
        group41.Name = "group41"
        '
        'Relatorio_EB135
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group41})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection4})
        Me.Name = "Relatorio_EB135"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule16.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule16})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.910400390625R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
