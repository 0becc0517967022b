Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''</summary>
    '''<remarks>
    '''Do not change the contents of this method.
    '''</remarks>
    Private Sub InitializeComponentPart11()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim sizeValue1 As Telerik.Reporting.Drawing.SizeU
        Dim longTextArray3 As Telerik.Reporting.ReportItemBase()
        Dim pointValue1 As Telerik.Reporting.Drawing.PointU
        Dim collection95 As Telerik.Reporting.ReportItemBase.ItemCollection = Me.Table5.Items
        longTextArray3 = New Telerik.Reporting.ReportItemBase(45) {}
        longTextArray3(0) = Me.TextBox181
        longTextArray3(1) = Me.TextBox182
        longTextArray3(2) = Me.TextBox183
        longTextArray3(3) = Me.TextBox184
        longTextArray3(4) = Me.TextBox185
        longTextArray3(5) = Me.TextBox186
        longTextArray3(6) = Me.TextBox187
        longTextArray3(7) = Me.TextBox188
        longTextArray3(8) = Me.TextBox189
        longTextArray3(9) = Me.TextBox190
        longTextArray3(10) = Me.TextBox191
        longTextArray3(11) = Me.TextBox192
        longTextArray3(12) = Me.TextBox193
        longTextArray3(13) = Me.TextBox194
        longTextArray3(14) = Me.TextBox195
        longTextArray3(15) = Me.TextBox200
        longTextArray3(16) = Me.TextBox145
        longTextArray3(17) = Me.TextBox147
        longTextArray3(18) = Me.TextBox149
        longTextArray3(19) = Me.TextBox151
        longTextArray3(20) = Me.TextBox153
        longTextArray3(21) = Me.TextBox158
        longTextArray3(22) = Me.TextBox160
        longTextArray3(23) = Me.TextBox201
        longTextArray3(24) = Me.TextBox202
        longTextArray3(25) = Me.TextBox203
        longTextArray3(26) = Me.TextBox221
        longTextArray3(27) = Me.TextBox204
        longTextArray3(28) = Me.TextBox206
        longTextArray3(29) = Me.TextBox207
        longTextArray3(30) = Me.TextBox208
        longTextArray3(31) = Me.TextBox209
        longTextArray3(32) = Me.TextBox210
        longTextArray3(33) = Me.TextBox211
        longTextArray3(34) = Me.TextBox212
        longTextArray3(35) = Me.TextBox213
        longTextArray3(36) = Me.TextBox214
        longTextArray3(37) = Me.TextBox215
        longTextArray3(38) = Me.TextBox216
        longTextArray3(39) = Me.TextBox144
        longTextArray3(40) = Me.TextBox146
        longTextArray3(41) = Me.TextBox148
        longTextArray3(42) = Me.TextBox150
        longTextArray3(43) = Me.TextBox152
        longTextArray3(44) = Me.TextBox154
        longTextArray3(45) = Me.TextBox159
        collection95.AddRange(longTextArray3)
        pointValue1 = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4601986408233643R))
        Me.Table5.Location = pointValue1
        Me.Table5.Name = "Table5"
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup1.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(tableGroup1)
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.62911987304688R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.Table5.Size = sizeValue1
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Table5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.Color = System.Drawing.Color.Gray
        Me.Table5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.Table5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Table5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Name = "TextBox181"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8909525871276855R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox181.Size = sizeValue1
        Me.TextBox182.Name = "TextBox182"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox182.Size = sizeValue1
        Me.TextBox183.Name = "TextBox183"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox183.Size = sizeValue1
        Me.TextBox184.Name = "TextBox184"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox184.Size = sizeValue1
        Me.TextBox185.Name = "TextBox185"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox185.Size = sizeValue1
        Me.TextBox186.Name = "TextBox186"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox186.Size = sizeValue1
        Me.TextBox187.Name = "TextBox187"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox187.Size = sizeValue1
        Me.TextBox188.Name = "TextBox188"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox188.Size = sizeValue1
        Me.TextBox189.Name = "TextBox189"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox189.Size = sizeValue1
        Me.TextBox190.Name = "TextBox190"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox190.Size = sizeValue1
        Me.TextBox191.Name = "TextBox191"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox191.Size = sizeValue1
        Me.TextBox192.Name = "TextBox192"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox192.Size = sizeValue1
        Me.TextBox193.Name = "TextBox193"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox193.Size = sizeValue1
        Me.TextBox194.Name = "TextBox194"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox194.Size = sizeValue1
        Me.TextBox195.Name = "TextBox195"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox195.Size = sizeValue1
        Me.TextBox200.Name = "TextBox200"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6950397491455078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox200.Size = sizeValue1
        Me.TextBox145.Name = "TextBox145"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox145.Size = sizeValue1
        Me.TextBox147.Name = "TextBox147"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox147.Size = sizeValue1
        Me.TextBox149.Name = "TextBox149"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox149.Size = sizeValue1
        Me.TextBox151.Name = "TextBox151"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox151.Size = sizeValue1
        Me.TextBox153.Name = "TextBox153"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox153.Size = sizeValue1
        Me.TextBox158.Name = "TextBox158"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox158.Size = sizeValue1
        Me.TextBox160.Name = "TextBox160"
        sizeValue1 = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox160.Size = sizeValue1
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.FooterDisciplinas35a51
        group1.GroupHeader = Me.HeaderDisciplinas35a51
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "Disciplinas35a51"
        group2.GroupFooter = Me.FooterDisciplinas18a34
        group2.GroupHeader = Me.HeaderDisciplinas18a34
        group2.Name = "Disciplinas18a34"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HeaderDisciplinas35a51, Me.FooterDisciplinas35a51, Me.HeaderDisciplinas18a34, Me.FooterDisciplinas18a34, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB030"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
