Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.Color = System.Drawing.Color.Black
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Count(IIf(Fields.RT_Disc21 = ""X"", 1, Null))"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.Color = System.Drawing.Color.Black
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "= Count(IIf(Fields.RT_Disc22 = ""X"", 1, Null))"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox209.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox209.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.Color = System.Drawing.Color.Black
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Count(IIf(Fields.RT_Disc23 = ""X"", 1, Null))"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.Color = System.Drawing.Color.Black
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "= Count(IIf(Fields.RT_Disc24 = ""X"", 1, Null))"
        '
        'TextBox211
        '
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.Color = System.Drawing.Color.Black
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "= Count(IIf(Fields.RT_Disc25 = ""X"", 1, Null))"
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.Color = System.Drawing.Color.Black
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "= Count(IIf(Fields.RT_Disc26 = ""X"", 1, Null))"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.Color = System.Drawing.Color.Black
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Count(IIf(Fields.RT_Disc27 = ""X"", 1, Null))"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox214.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox214.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox214.Style.Color = System.Drawing.Color.Black
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "= Count(IIf(Fields.RT_Disc28 = ""X"", 1, Null))"
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox215.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox215.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox215.Style.Color = System.Drawing.Color.Black
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Count(IIf(Fields.RT_Disc29 = ""X"", 1, Null))"
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox216.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox216.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox216.Style.Color = System.Drawing.Color.Black
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Count(IIf(Fields.RT_Disc30 = ""X"", 1, Null))"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox148.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox150
        '
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox154.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'FooterDisciplinas35a51
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraTerceiraTabela", Telerik.Reporting.FilterOperator.Equal, "false"))
        FormattingRule1.Style.Visible = False
        Me.FooterDisciplinas35a51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.FooterDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(4.019999980926514R)
        Me.FooterDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas35a51, Me.tblTotais35a51, Me.TextBox262})
        Me.FooterDisciplinas35a51.Name = "FooterDisciplinas35a51"
        Me.FooterDisciplinas35a51.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'tblDisciplinas35a51
        '
        Me.tblDisciplinas35a51.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource")})
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037093162536621R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.82382583618164R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.192156791687012R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.013246536254883R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.727640628814697R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.050687789916992R)))
        Me.tblDisciplinas35a51.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 2, Me.TextBox4)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 3, Me.txtRowDisc35)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 4, Me.txtRowDisc36)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 5, Me.txtRowDisc37)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 6, Me.txtRowDisc38)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 7, Me.txtRowDisc39)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 8, Me.txtRowDisc40)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 9, Me.txtRowDisc41)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 10, Me.txtRowDisc42)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 11, Me.txtRowDisc43)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 12, Me.txtRowDisc44)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 13, Me.txtRowDisc45)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 14, Me.txtRowDisc46)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 15, Me.txtRowDisc47)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 20, Me.TextBox24)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 1, Me.TextBox25)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 21, Me.TextBox26)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 16, Me.txtRowDisc48)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 17, Me.txtRowDisc49)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 18, Me.txtRowDisc50)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 19, Me.txtRowDisc51)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 0, Me.TextBox32)
        Me.tblDisciplinas35a51.Body.SetCellContent(0, 22, Me.TextBox33)
        TableGroup1.ReportItem = Me.TextBox37
        TableGroup2.ReportItem = Me.TextBox39
        TableGroup3.ReportItem = Me.TextBox40
        TableGroup4.Name = "Group1"
        TableGroup4.ReportItem = Me.txtDisc35
        TableGroup5.Name = "Group2"
        TableGroup5.ReportItem = Me.txtDisc36
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.txtDisc37
        TableGroup7.Name = "Group4"
        TableGroup7.ReportItem = Me.txtDisc38
        TableGroup8.Name = "Group5"
        TableGroup8.ReportItem = Me.txtDisc39
        TableGroup9.Name = "Group6"
        TableGroup9.ReportItem = Me.txtDisc40
        TableGroup10.Name = "Group7"
        TableGroup10.ReportItem = Me.txtDisc41
        TableGroup11.Name = "Group8"
        TableGroup11.ReportItem = Me.txtDisc42
        TableGroup12.Name = "Group9"
        TableGroup12.ReportItem = Me.txtDisc43
        TableGroup13.Name = "Group10"
        TableGroup13.ReportItem = Me.txtDisc44
        TableGroup14.Name = "Group11"
        TableGroup14.ReportItem = Me.txtDisc45
        TableGroup15.Name = "Group12"
        TableGroup15.ReportItem = Me.txtDisc46
        TableGroup16.Name = "Group13"
        TableGroup16.ReportItem = Me.txtDisc47
        TableGroup17.Name = "Group15"
        TableGroup17.ReportItem = Me.txtDisc48
        TableGroup18.Name = "Group16"
        TableGroup18.ReportItem = Me.txtDisc49
        TableGroup19.Name = "Group17"
        TableGroup19.ReportItem = Me.txtDisc50
        TableGroup20.Name = "Group20"
        TableGroup20.ReportItem = Me.txtDisc51
        TableGroup21.Name = "Group18"
        TableGroup21.ReportItem = Me.TextBox59
        TableGroup22.Name = "Group14"
        TableGroup22.ReportItem = Me.txtRepetentes35a51
        TableGroup23.Name = "Group19"
        TableGroup23.ReportItem = Me.TextBox67
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup1)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup2)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup3)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup4)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup5)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup6)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup7)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup8)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup9)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup10)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup11)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup12)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup13)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup14)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup15)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup16)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup17)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup18)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup19)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup20)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup21)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup22)
        Me.tblDisciplinas35a51.ColumnGroups.Add(TableGroup23)
        Me.tblDisciplinas35a51.ColumnHeadersPrintOnEveryPage = True
        Me.tblDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txtRowDisc35, Me.txtRowDisc36, Me.txtRowDisc37, Me.txtRowDisc38, Me.txtRowDisc39, Me.txtRowDisc40, Me.txtRowDisc41, Me.txtRowDisc42, Me.txtRowDisc43, Me.txtRowDisc44, Me.txtRowDisc45, Me.txtRowDisc46, Me.txtRowDisc47, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.txtRowDisc48, Me.txtRowDisc49, Me.txtRowDisc50, Me.txtRowDisc51, Me.TextBox32, Me.TextBox33, Me.TextBox37, Me.TextBox39, Me.TextBox40, Me.txtDisc35, Me.txtDisc36, Me.txtDisc37, Me.txtDisc38, Me.txtDisc39, Me.txtDisc40, Me.txtDisc41, Me.txtDisc42, Me.txtDisc43, Me.txtDisc44, Me.txtDisc45, Me.txtDisc46, Me.txtDisc47, Me.txtDisc48, Me.txtDisc49, Me.txtDisc50, Me.txtDisc51, Me.TextBox59, Me.txtRepetentes35a51, Me.TextBox67})
        Me.tblDisciplinas35a51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R))
        Me.tblDisciplinas35a51.Name = "tblDisciplinas35a51"
        TableGroup24.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup24.Name = "DetailGroup"
        Me.tblDisciplinas35a51.RowGroups.Add(TableGroup24)
        Me.tblDisciplinas35a51.RowHeadersPrintOnEveryPage = True
        Me.tblDisciplinas35a51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.82780456542969R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblDisciplinas35a51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblDisciplinas35a51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox4
        '
        Me.TextBox4.KeepTogether = False
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71921491622924805R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Idade"
        '
        'txtRowDisc35
        '
        Me.txtRowDisc35.KeepTogether = False
        Me.txtRowDisc35.Name = "txtRowDisc35"
        Me.txtRowDisc35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc35.Value = "=Fields.Disc35"
        '
        'txtRowDisc36
        '
        Me.txtRowDisc36.KeepTogether = False
        Me.txtRowDisc36.Name = "txtRowDisc36"
        Me.txtRowDisc36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc36.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc36.Value = "=Fields.Disc36"
        '
        'txtRowDisc37
        '
        Me.txtRowDisc37.KeepTogether = False
        Me.txtRowDisc37.Name = "txtRowDisc37"
        Me.txtRowDisc37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc37.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc37.Value = "=Fields.Disc37"
        '
        'txtRowDisc38
        '
        Me.txtRowDisc38.KeepTogether = False
        Me.txtRowDisc38.Name = "txtRowDisc38"
        Me.txtRowDisc38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc38.Value = "=Fields.Disc38"
        '
        'txtRowDisc39
        '
        Me.txtRowDisc39.KeepTogether = False
        Me.txtRowDisc39.Name = "txtRowDisc39"
        Me.txtRowDisc39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc39.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc39.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc39.Value = "=Fields.Disc39"
        '
        'txtRowDisc40
        '
        Me.txtRowDisc40.KeepTogether = False
        Me.txtRowDisc40.Name = "txtRowDisc40"
        Me.txtRowDisc40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc40.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc40.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc40.Value = "=Fields.Disc40"
        '
        'txtRowDisc41
        '
        Me.txtRowDisc41.KeepTogether = False
        Me.txtRowDisc41.Name = "txtRowDisc41"
        Me.txtRowDisc41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc41.Value = "=Fields.Disc41"
        '
        'txtRowDisc42
        '
        Me.txtRowDisc42.KeepTogether = False
        Me.txtRowDisc42.Name = "txtRowDisc42"
        Me.txtRowDisc42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc42.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc42.Value = "=Fields.Disc42"
        '
        'txtRowDisc43
        '
        Me.txtRowDisc43.KeepTogether = False
        Me.txtRowDisc43.Name = "txtRowDisc43"
        Me.txtRowDisc43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc43.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc43.Value = "=Fields.Disc43"
        '
        'txtRowDisc44
        '
        Me.txtRowDisc44.KeepTogether = False
        Me.txtRowDisc44.Name = "txtRowDisc44"
        Me.txtRowDisc44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc44.Value = "=Fields.Disc44"
        '
        'txtRowDisc45
        '
        Me.txtRowDisc45.KeepTogether = False
        Me.txtRowDisc45.Name = "txtRowDisc45"
        Me.txtRowDisc45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc45.Value = "=Fields.Disc45"
        '
        'txtRowDisc46
        '
        Me.txtRowDisc46.KeepTogether = False
        Me.txtRowDisc46.Name = "txtRowDisc46"
        Me.txtRowDisc46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc46.Value = "=Fields.Disc46"
        '
        'txtRowDisc47
        '
        Me.txtRowDisc47.KeepTogether = False
        Me.txtRowDisc47.Name = "txtRowDisc47"
        Me.txtRowDisc47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtRowDisc47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc47.Value = "=Fields.Disc47"
        '
        'TextBox24
        '
        Me.TextBox24.KeepTogether = False
        Me.TextBox24.Name = "txtRowDisc48"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50132459402084351R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
    End Sub

End Class
End Namespace
