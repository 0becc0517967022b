Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox204
        '
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Black
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "= Count(IIf(Fields.RT_Disc19 = ""X"", 1, Null))"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox206.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.Color = System.Drawing.Color.Black
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "= Count(IIf(Fields.RT_Disc20 = ""X"", 1, Null))"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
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
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1579166650772095R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraTerceiraTabela", Telerik.Reporting.FilterOperator.Equal, "false"))
        formattingRule1.Style.Visible = False
        Me.FooterDisciplinas35a51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.FooterDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0199999809265137R)
        Me.FooterDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas35a51, Me.tblTotais35a51, Me.TextBox262})
        Me.FooterDisciplinas35a51.Name = "FooterDisciplinas35a51"
        Me.FooterDisciplinas35a51.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.tblDisciplinas35a51.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037093162536621R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.823825836181641R)))
        Me.tblDisciplinas35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1921567916870117R)))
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
        Me.tblDisciplinas35a51.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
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
        group19.ReportItem = Me.TextBox37
        group20.ReportItem = Me.TextBox39
        group21.ReportItem = Me.TextBox40
        group23.Name = "Group1"
        group23.ReportItem = Me.txtDisc35
        group24.Name = "Group2"
        group24.ReportItem = Me.txtDisc36
        group25.Name = "Group3"
        group25.ReportItem = Me.txtDisc37
        group26.Name = "Group4"
        group26.ReportItem = Me.txtDisc38
        group27.Name = "Group5"
        group27.ReportItem = Me.txtDisc39
        group28.Name = "Group6"
        group28.ReportItem = Me.txtDisc40
        group2.Name = "Group7"
        group2.ReportItem = Me.txtDisc41
        group5.Name = "Group8"
        group5.ReportItem = Me.txtDisc42
        group6.Name = "Group9"
        group6.ReportItem = Me.txtDisc43
        group7.Name = "Group10"
        group7.ReportItem = Me.txtDisc44
        group8.Name = "Group11"
        group8.ReportItem = Me.txtDisc45
        group9.Name = "Group12"
        group9.ReportItem = Me.txtDisc46
        group10.Name = "Group13"
        group10.ReportItem = Me.txtDisc47
        group13.Name = "Group15"
        group13.ReportItem = Me.txtDisc48
        group14.Name = "Group16"
        group14.ReportItem = Me.txtDisc49
        group15.Name = "Group17"
        group15.ReportItem = Me.txtDisc50
        group16.Name = "Group20"
        group16.ReportItem = Me.txtDisc51
        group18.Name = "Group18"
        group18.ReportItem = Me.TextBox59
        group22.Name = "Group14"
        group22.ReportItem = Me.txtRepetentes35a51
        group29.Name = "Group19"
        group29.ReportItem = Me.TextBox67
        Me.tblDisciplinas35a51.ColumnGroups.Add(group19)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group20)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group21)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group23)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group24)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group25)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group26)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group27)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group28)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group2)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group5)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group6)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group7)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group8)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group9)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group10)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group13)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group14)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group15)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group16)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group18)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group22)
        Me.tblDisciplinas35a51.ColumnGroups.Add(group29)
        Me.tblDisciplinas35a51.ColumnHeadersPrintOnEveryPage = True
        Me.tblDisciplinas35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.txtRowDisc35, Me.txtRowDisc36, Me.txtRowDisc37, Me.txtRowDisc38, Me.txtRowDisc39, Me.txtRowDisc40, Me.txtRowDisc41, Me.txtRowDisc42, Me.txtRowDisc43, Me.txtRowDisc44, Me.txtRowDisc45, Me.txtRowDisc46, Me.txtRowDisc47, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.txtRowDisc48, Me.txtRowDisc49, Me.txtRowDisc50, Me.txtRowDisc51, Me.TextBox32, Me.TextBox33, Me.TextBox37, Me.TextBox39, Me.TextBox40, Me.txtDisc35, Me.txtDisc36, Me.txtDisc37, Me.txtDisc38, Me.txtDisc39, Me.txtDisc40, Me.txtDisc41, Me.txtDisc42, Me.txtDisc43, Me.txtDisc44, Me.txtDisc45, Me.txtDisc46, Me.txtDisc47, Me.txtDisc48, Me.txtDisc49, Me.txtDisc50, Me.txtDisc51, Me.TextBox59, Me.txtRepetentes35a51, Me.TextBox67})
        Me.tblDisciplinas35a51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.052916664630174637R))
        Me.tblDisciplinas35a51.Name = "tblDisciplinas35a51"
        group30.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group30.Name = "DetailGroup"
        Me.tblDisciplinas35a51.RowGroups.Add(group30)
        Me.tblDisciplinas35a51.RowHeadersPrintOnEveryPage = True
        Me.tblDisciplinas35a51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.82780456542969R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.tblDisciplinas35a51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblDisciplinas35a51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.StopIfTrue = True
        formattingRule2.Style.Color = System.Drawing.Color.Navy
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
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
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.StopIfTrue = True
        formattingRule3.Style.Color = System.Drawing.Color.Navy
        formattingRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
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
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.StopIfTrue = True
        formattingRule4.Style.Color = System.Drawing.Color.Navy
        formattingRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc36.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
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
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.StopIfTrue = True
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        formattingRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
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
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.StopIfTrue = True
        formattingRule6.Style.Color = System.Drawing.Color.Navy
        formattingRule6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc38.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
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
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.StopIfTrue = True
        formattingRule7.Style.Color = System.Drawing.Color.Navy
        formattingRule7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc39.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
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
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.StopIfTrue = True
        formattingRule8.Style.Color = System.Drawing.Color.Navy
        formattingRule8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc40.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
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
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.StopIfTrue = True
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtRowDisc41.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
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

    End Sub
End Class
End Namespace
