Namespace Relatorios.Alunos.S22SubRpt
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
Dim styleRule As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "Cla."
        Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3916401863098145R), Telerik.Reporting.Drawing.Unit.Cm(1.5007517337799072R))
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62580013275146484R), Telerik.Reporting.Drawing.Unit.Cm(0.50060367584228516R))
        Me.TextBox114.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox114.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox114.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox114.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "Liv."
        Me.TextBox115.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0194177627563477R), Telerik.Reporting.Drawing.Unit.Cm(1.5007517337799072R))
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62600034475326538R), Telerik.Reporting.Drawing.Unit.Cm(0.50060367584228516R))
        Me.TextBox115.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox115.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox115.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox115.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "Fol."
        Me.TextBox116.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6543893814086914R), Telerik.Reporting.Drawing.Unit.Cm(1.5004487037658691R))
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.61762124300003052R), Telerik.Reporting.Drawing.Unit.Cm(0.50090646743774414R))
        Me.TextBox116.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox116.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox116.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox116.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "Cla."
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2720112800598145R), Telerik.Reporting.Drawing.Unit.Cm(1.5004487037658691R))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6257992982864380R), Telerik.Reporting.Drawing.Unit.Cm(0.50060367584228516R))
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox117.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox117.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "Liv."
        Me.TextBox150.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.8993983268737793R), Telerik.Reporting.Drawing.Unit.Cm(1.5013551712036133R))
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.62579822540283203R), Telerik.Reporting.Drawing.Unit.Cm(0.50060367584228516R))
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox150.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox150.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox150.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox150.Value = "Fol."
        Me.TextBox151.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9431896209716797R), Telerik.Reporting.Drawing.Unit.Cm(0.00015050760703161359R))
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.2079976350069046R), Telerik.Reporting.Drawing.Unit.Cm(0.49000021815299988R))
        Me.TextBox151.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox151.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox151.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox151.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox151.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox151.Value = " "
        Me.TextBox152.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7773313522338867R), Telerik.Reporting.Drawing.Unit.Cm(0.00015050760703161359R))
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29545891284942627R), Telerik.Reporting.Drawing.Unit.Cm(0.50020200014114380R))
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox152.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = " "
        Me.TextBox1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.259798049926758R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "DISCIPLINAS"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.detail.Name = "detail"
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S22.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail})
        Me.Name = "S22"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
