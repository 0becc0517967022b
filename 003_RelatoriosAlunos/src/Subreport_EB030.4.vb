Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for Telerik Reporting designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart6()
        Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox24
        '
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.Situacao"
        '
        'TextBox25
        '
        Me.TextBox25.KeepTogether = False
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1823792457580566R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Nome"
        '
        'TextBox26
        '
        Me.TextBox26.KeepTogether = False
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.57276362180709839R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= Fields.Repetente"
        '
        'txtRowDisc48
        '
        Me.txtRowDisc48.KeepTogether = False
        Me.txtRowDisc48.Name = "txtRowDisc48"
        Me.txtRowDisc48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtRowDisc48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtRowDisc48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc48.Value = "=Fields.Disc48"
        '
        'txtRowDisc49
        '
        Me.txtRowDisc49.KeepTogether = False
        Me.txtRowDisc49.Name = "txtRowDisc49"
        Me.txtRowDisc49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtRowDisc49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtRowDisc49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc49.Value = "=Fields.Disc49"
        '
        'txtRowDisc50
        '
        Me.txtRowDisc50.KeepTogether = False
        Me.txtRowDisc50.Name = "txtRowDisc50"
        Me.txtRowDisc50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtRowDisc50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtRowDisc50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc50.Value = "=Fields.Disc50"
        '
        'txtRowDisc51
        '
        Me.txtRowDisc51.KeepTogether = False
        Me.txtRowDisc51.Name = "txtRowDisc51"
        Me.txtRowDisc51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtRowDisc51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtRowDisc51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtRowDisc51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRowDisc51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txtRowDisc51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRowDisc51.Value = "=Fields.Disc51"
        '
        'TextBox32
        '
        Me.TextBox32.KeepTogether = False
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox32.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.Num_Matric"
        '
        'TextBox33
        '
        Me.TextBox33.KeepTogether = False
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.105068564414978R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox33.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Num_Proc"
        '
        'tblTotais35a51
        '
        Me.tblTotais35a51.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.214992523193359R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(58.644977569580078R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1900010108947754R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9999995231628418R)))
        Me.tblTotais35a51.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.840000152587891R)))
        Me.tblTotais35a51.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0R)))
        Me.tblTotais35a51.Body.SetCellContent(0, 1, Me.TextBox68)
        Me.tblTotais35a51.Body.SetCellContent(0, 2, Me.TextBox69)
        Me.tblTotais35a51.Body.SetCellContent(0, 3, Me.TextBox70)
        Me.tblTotais35a51.Body.SetCellContent(0, 4, Me.TextBox71)
        Me.tblTotais35a51.Body.SetCellContent(0, 6, Me.TextBox72)
        Me.tblTotais35a51.Body.SetCellContent(0, 5, Me.TextBox73)
        Me.tblTotais35a51.Body.SetCellContent(0, 7, Me.TextBox74)
        Me.tblTotais35a51.Body.SetCellContent(0, 8, Me.TextBox75)
        Me.tblTotais35a51.Body.SetCellContent(0, 10, Me.TextBox76)
        Me.tblTotais35a51.Body.SetCellContent(0, 9, Me.TextBox77)
        Me.tblTotais35a51.Body.SetCellContent(0, 11, Me.TextBox84)
        Me.tblTotais35a51.Body.SetCellContent(0, 12, Me.TextBox86)
        Me.tblTotais35a51.Body.SetCellContent(0, 13, Me.TextBox90)
        Me.tblTotais35a51.Body.SetCellContent(0, 15, Me.TextBox93)
        Me.tblTotais35a51.Body.SetCellContent(0, 14, Me.TextBox97)
        Me.tblTotais35a51.Body.SetCellContent(0, 18, Me.TextBox98)
        Me.tblTotais35a51.Body.SetCellContent(0, 16, Me.TextBox99)
        Me.tblTotais35a51.Body.SetCellContent(0, 17, Me.TextBox100)
        Me.tblTotais35a51.Body.SetCellContent(0, 19, Me.TextBox101)
        Me.tblTotais35a51.Body.SetCellContent(0, 0, Me.TextBox102)
        Me.tblTotais35a51.Body.SetCellContent(0, 20, Me.TextBox103)
        Me.tblTotais35a51.Body.SetCellContent(0, 21, Me.TextBox104)
        Me.tblTotais35a51.Body.SetCellContent(0, 22, Me.TextBox105)
        TableGroup109.Name = "Group17"
        TableGroup109.ReportItem = Me.TextBox125
        TableGroup110.ReportItem = Me.TextBox126
        TableGroup111.ReportItem = Me.TextBox133
        TableGroup112.ReportItem = Me.TextBox163
        TableGroup113.Name = "Group1"
        TableGroup113.ReportItem = Me.TextBox165
        TableGroup114.Name = "Group3"
        TableGroup114.ReportItem = Me.TextBox171
        TableGroup115.Name = "Group2"
        TableGroup115.ReportItem = Me.TextBox172
        TableGroup116.Name = "Group4"
        TableGroup116.ReportItem = Me.TextBox173
        TableGroup117.Name = "Group5"
        TableGroup117.ReportItem = Me.TextBox174
        TableGroup118.Name = "Group7"
        TableGroup118.ReportItem = Me.TextBox175
        TableGroup119.Name = "Group6"
        TableGroup119.ReportItem = Me.TextBox176
        TableGroup120.Name = "Group8"
        TableGroup120.ReportItem = Me.TextBox177
        TableGroup121.Name = "Group9"
        TableGroup121.ReportItem = Me.TextBox178
        TableGroup122.Name = "Group10"
        TableGroup122.ReportItem = Me.TextBox252
        TableGroup123.Name = "Group12"
        TableGroup123.ReportItem = Me.TextBox253
        TableGroup124.Name = "Group11"
        TableGroup124.ReportItem = Me.TextBox254
        TableGroup125.Name = "Group14"
        TableGroup125.ReportItem = Me.TextBox255
        TableGroup126.Name = "Group15"
        TableGroup126.ReportItem = Me.TextBox256
        TableGroup127.Name = "Group13"
        TableGroup127.ReportItem = Me.TextBox257
        TableGroup128.Name = "Group16"
        TableGroup128.ReportItem = Me.TextBox258
        TableGroup129.Name = "Group18"
        TableGroup129.ReportItem = Me.TextBox259
        TableGroup130.Name = "Group19"
        TableGroup130.ReportItem = Me.TextBox260
        TableGroup131.Name = "Group20"
        TableGroup131.ReportItem = Me.TextBox261
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup109)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup110)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup111)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup112)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup113)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup114)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup115)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup116)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup117)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup118)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup119)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup120)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup121)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup122)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup123)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup124)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup125)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup126)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup127)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup128)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup129)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup130)
        Me.tblTotais35a51.ColumnGroups.Add(TableGroup131)
        Me.tblTotais35a51.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox84, Me.TextBox86, Me.TextBox90, Me.TextBox93, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox125, Me.TextBox126, Me.TextBox133, Me.TextBox163, Me.TextBox165, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox252, Me.TextBox253, Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261})
        Me.tblTotais35a51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4600000381469727R))
        Me.tblTotais35a51.Name = "tblTotais35a51"
        TableGroup132.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup132.Name = "DetailGroup"
        Me.tblTotais35a51.RowGroups.Add(TableGroup132)
        Me.tblTotais35a51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.88999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.tblTotais35a51.Style.Color = System.Drawing.Color.Gray
        Me.tblTotais35a51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tblTotais35a51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8644986152648926R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71899998188018799R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox102
        '
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7214990854263306R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1840000152587891R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'TextBox262
        '
        Me.TextBox262.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R))
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox262.Style.Color = System.Drawing.Color.Gray
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox262.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        '
        'HeaderDisciplinas35a51
        '
        Me.HeaderDisciplinas35a51.Height = Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R)
        Me.HeaderDisciplinas35a51.Name = "HeaderDisciplinas35a51"
        '
        'FooterDisciplinas18a34
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.FooterDisciplinas18a34.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.FooterDisciplinas18a34.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0222978591918945R)
        Me.FooterDisciplinas18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblDisciplinas18a34, Me.TextBox162, Me.tblTotais18a34})
        Me.FooterDisciplinas18a34.Name = "FooterDisciplinas18a34"
        Me.FooterDisciplinas18a34.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'tblDisciplinas18a34
        '
        Me.tblDisciplinas18a34.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037093162536621R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(61.823825836181641R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.192156791687012R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0000014305114746R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.0R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.9957914352416992R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.013247013092041R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.727640151977539R)))
        Me.tblDisciplinas18a34.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.050687789916992R)))
        Me.tblDisciplinas18a34.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 2, Me.TextBox64)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 3, Me.txtRowDisc18)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 4, Me.txtRowDisc19)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 5, Me.txtRowDisc20)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 6, Me.txtRowDisc21)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 7, Me.txtRowDisc22)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 8, Me.txtRowDisc23)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 9, Me.txtRowDisc24)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 10, Me.txtRowDisc25)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 11, Me.txtRowDisc26)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 12, Me.txtRowDisc27)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 13, Me.txtRowDisc28)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 14, Me.txtRowDisc29)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 15, Me.txtRowDisc30)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 20, Me.TextBox85)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 1, Me.TextBox91)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 21, Me.TextBox137)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 16, Me.txtRowDisc31)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 17, Me.txtRowDisc32)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 18, Me.txtRowDisc33)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 19, Me.txtRowDisc34)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 0, Me.TextBox1)
        Me.tblDisciplinas18a34.Body.SetCellContent(0, 22, Me.TextBox3)
        TableGroup133.ReportItem = Me.TextBox92
        TableGroup134.ReportItem = Me.TextBox106
        TableGroup135.ReportItem = Me.TextBox38
        TableGroup136.Name = "Group1"
        TableGroup136.ReportItem = Me.txtDisc18
        TableGroup137.Name = "Group2"
        TableGroup137.ReportItem = Me.txtDisc19
        TableGroup138.Name = "Group3"
        TableGroup138.ReportItem = Me.txtDisc20
        TableGroup139.Name = "Group4"
        TableGroup139.ReportItem = Me.txtDisc21
        TableGroup140.Name = "Group5"
        TableGroup140.ReportItem = Me.txtDisc22
        TableGroup141.Name = "Group6"
        TableGroup141.ReportItem = Me.txtDisc23
        TableGroup142.Name = "Group7"
        TableGroup142.ReportItem = Me.txtDisc24
        TableGroup143.Name = "Group8"
        TableGroup143.ReportItem = Me.txtDisc25
        TableGroup144.Name = "Group9"
        TableGroup144.ReportItem = Me.txtDisc26
        TableGroup145.Name = "Group10"
        TableGroup145.ReportItem = Me.txtDisc27
        TableGroup146.Name = "Group11"
        TableGroup146.ReportItem = Me.txtDisc28
        TableGroup147.Name = "Group12"
        TableGroup147.ReportItem = Me.txtDisc29
        TableGroup148.Name = "Group13"
        TableGroup148.ReportItem = Me.txtDisc30
        TableGroup149.Name = "Group15"
        TableGroup149.ReportItem = Me.txtDisc31
        TableGroup150.Name = "Group16"
        TableGroup150.ReportItem = Me.txtDisc32
        TableGroup151.Name = "Group17"
        TableGroup151.ReportItem = Me.txtDisc33
        TableGroup152.Name = "Group20"
        TableGroup152.ReportItem = Me.txtDisc34
        TableGroup153.Name = "Group18"
        TableGroup153.ReportItem = Me.TextBox138
        TableGroup154.Name = "Group14"
        TableGroup154.ReportItem = Me.txtRepetentes18a34
        TableGroup155.Name = "Group19"
        TableGroup155.ReportItem = Me.TextBox135
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup133)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup134)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup135)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup136)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup137)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup138)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup139)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup140)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup141)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup142)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup143)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup144)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup145)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup146)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup147)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup148)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup149)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup150)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup151)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup152)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup153)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup154)
        Me.tblDisciplinas18a34.ColumnGroups.Add(TableGroup155)
        Me.tblDisciplinas18a34.ColumnHeadersPrintOnEveryPage = True
        Me.tblDisciplinas18a34.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox64, Me.txtRowDisc18, Me.txtRowDisc19, Me.txtRowDisc20, Me.txtRowDisc21, Me.txtRowDisc22, Me.txtRowDisc23, Me.txtRowDisc24, Me.txtRowDisc25, Me.txtRowDisc26, Me.txtRowDisc27, Me.txtRowDisc28, Me.txtRowDisc29, Me.txtRowDisc30, Me.TextBox85, Me.TextBox91, Me.TextBox137, Me.txtRowDisc31, Me.txtRowDisc32, Me.txtRowDisc33, Me.txtRowDisc34, Me.TextBox1, Me.TextBox3, Me.TextBox92, Me.TextBox106, Me.TextBox38, Me.txtDisc18, Me.txtDisc19, Me.txtDisc20, Me.txtDisc21, Me.txtDisc22, Me.txtDisc23, Me.txtDisc24, Me.txtDisc25, Me.txtDisc26, Me.txtDisc27, Me.txtDisc28, Me.txtDisc29, Me.txtDisc30, Me.txtDisc31, Me.txtDisc32, Me.txtDisc33, Me.txtDisc34, Me.TextBox138, Me.txtRepetentes18a34, Me.TextBox135})
        Me.tblDisciplinas18a34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.05999956652522087R))
        Me.tblDisciplinas18a34.Name = "tblDisciplinas18a34"
        TableGroup156.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup156.Name = "DetailGroup"
        Me.tblDisciplinas18a34.RowGroups.Add(TableGroup156)
        Me.tblDisciplinas18a34.RowHeadersPrintOnEveryPage = True
    End Sub
End Class
End Namespace
