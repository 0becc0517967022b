Namespace Relatorios.Alunos.A01B
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TableGroup41
        '
        TableGroup41.ReportItem = Me.TextBox98
        TableGroup46.ReportItem = Me.TextBox99
        TableGroup14.Name = "Group14"
        TableGroup14.ReportItem = Me.TextBox108
        TableGroup15.Name = "Group15"
        TableGroup15.ReportItem = Me.TextBox100
        TableGroup16.Name = "Group16"
        TableGroup16.ReportItem = Me.TextBox104
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup15)
        TableGroup13.ChildGroups.Add(TableGroup16)
        TableGroup13.ReportItem = Me.TextBox106
        TableGroup17.Name = "Group2"
        TableGroup17.ReportItem = Me.TextBox120
        TableGroup18.Name = "Group4"
        TableGroup18.ReportItem = Me.TextBox115
        TableGroup19.Name = "Group6"
        TableGroup19.ReportItem = Me.TextBox116
        TableGroup12.ChildGroups.Add(TableGroup17)
        TableGroup12.ChildGroups.Add(TableGroup18)
        TableGroup12.ChildGroups.Add(TableGroup19)
        TableGroup12.Name = "Group1"
        TableGroup12.ReportItem = Me.TextBox126
        TableGroup3.Name = "Group8"
        TableGroup3.ReportItem = Me.TextBox41
        TableGroup4.Name = "Group5"
        TableGroup4.ReportItem = Me.TextBox42
        TableGroup5.Name = "Group10"
        TableGroup5.ReportItem = Me.TextBox44
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.ChildGroups.Add(TableGroup5)
        TableGroup2.Name = "Group7"
        TableGroup2.ReportItem = Me.TextBox109
        TableGroup7.Name = "Group9"
        TableGroup7.ReportItem = Me.TextBox45
        TableGroup8.Name = "Group12"
        TableGroup8.ReportItem = Me.TextBox46
        TableGroup9.Name = "Group17"
        TableGroup9.ReportItem = Me.TextBox47
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.ChildGroups.Add(TableGroup9)
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox118
        TableGroup10.Name = "Group13"
        TableGroup10.ReportItem = Me.TextBox48
        TableGroup11.Name = "Group19"
        TableGroup11.ReportItem = Me.TextBox49
        TableGroup20.Name = "Group21"
        TableGroup20.ReportItem = Me.TextBox50
        TableGroup1.ChildGroups.Add(TableGroup10)
        TableGroup1.ChildGroups.Add(TableGroup11)
        TableGroup1.ChildGroups.Add(TableGroup20)
        TableGroup1.Name = "Group11"
        TableGroup1.ReportItem = Me.TextBox133
        TableGroup25.Name = "Group20"
        TableGroup25.ReportItem = Me.TextBox51
        TableGroup26.Name = "Group23"
        TableGroup26.ReportItem = Me.TextBox52
        TableGroup27.Name = "Group25"
        TableGroup27.ReportItem = Me.TextBox95
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.ChildGroups.Add(TableGroup26)
        TableGroup24.ChildGroups.Add(TableGroup27)
        TableGroup24.Name = "Group18"
        TableGroup24.ReportItem = Me.TextBox140
        TableGroup28.Name = "Group24"
        TableGroup28.ReportItem = Me.TextBox96
        TableGroup29.Name = "Group27"
        TableGroup29.ReportItem = Me.TextBox97
        TableGroup30.Name = "Group29"
        TableGroup30.ReportItem = Me.TextBox101
        TableGroup23.ChildGroups.Add(TableGroup28)
        TableGroup23.ChildGroups.Add(TableGroup29)
        TableGroup23.ChildGroups.Add(TableGroup30)
        TableGroup23.Name = "Group22"
        TableGroup23.ReportItem = Me.TextBox147
        TableGroup32.Name = "Group28"
        TableGroup32.ReportItem = Me.TextBox102
        TableGroup33.Name = "Group31"
        TableGroup33.ReportItem = Me.TextBox103
        TableGroup21.Name = "Group33"
        TableGroup21.ReportItem = Me.TextBox105
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.ChildGroups.Add(TableGroup33)
        TableGroup31.ChildGroups.Add(TableGroup21)
        TableGroup31.Name = "Group26"
        TableGroup31.ReportItem = Me.TextBox154
        TableGroup22.Name = "Group32"
        TableGroup22.ReportItem = Me.TextBox107
        TableGroup35.Name = "Group35"
        TableGroup35.ReportItem = Me.TextBox110
        TableGroup43.Name = "Group37"
        TableGroup43.ReportItem = Me.TextBox111
        TableGroup34.ChildGroups.Add(TableGroup22)
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.ChildGroups.Add(TableGroup43)
        TableGroup34.Name = "Group30"
        TableGroup34.ReportItem = Me.TextBox161
        TableGroup37.Name = "Group36"
        TableGroup37.ReportItem = Me.TextBox112
        TableGroup38.Name = "Group39"
        TableGroup38.ReportItem = Me.TextBox113
        TableGroup39.Name = "Group41"
        TableGroup39.ReportItem = Me.TextBox114
        TableGroup36.ChildGroups.Add(TableGroup37)
        TableGroup36.ChildGroups.Add(TableGroup38)
        TableGroup36.ChildGroups.Add(TableGroup39)
        TableGroup36.Name = "Group34"
        TableGroup36.ReportItem = Me.TextBox168
        TableGroup40.Name = "Group42"
        TableGroup40.ReportItem = Me.TextBox119
        TableGroup42.Name = "Group44"
        TableGroup42.ReportItem = Me.TextBox171
        Me.Table1.ColumnGroups.Add(TableGroup41)
        Me.Table1.ColumnGroups.Add(TableGroup46)
        Me.Table1.ColumnGroups.Add(TableGroup13)
        Me.Table1.ColumnGroups.Add(TableGroup12)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup24)
        Me.Table1.ColumnGroups.Add(TableGroup23)
        Me.Table1.ColumnGroups.Add(TableGroup31)
        Me.Table1.ColumnGroups.Add(TableGroup34)
        Me.Table1.ColumnGroups.Add(TableGroup36)
        Me.Table1.ColumnGroups.Add(TableGroup40)
        Me.Table1.ColumnGroups.Add(TableGroup42)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox174, Me.TextBox12, Me.TextBox39, Me.TextBox40, Me.TextBox117, Me.TextBox83, Me.TextBox82, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox78, Me.TextBox77, Me.TextBox76, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox66, Me.TextBox65, Me.TextBox64, Me.TextBox72, Me.TextBox71, Me.TextBox70, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox60, Me.TextBox59, Me.TextBox58, Me.TextBox98, Me.TextBox99, Me.TextBox106, Me.TextBox108, Me.TextBox100, Me.TextBox104, Me.TextBox126, Me.TextBox120, Me.TextBox115, Me.TextBox116, Me.TextBox109, Me.TextBox41, Me.TextBox42, Me.TextBox44, Me.TextBox118, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox133, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox140, Me.TextBox51, Me.TextBox52, Me.TextBox95, Me.TextBox147, Me.TextBox96, Me.TextBox97, Me.TextBox101, Me.TextBox154, Me.TextBox102, Me.TextBox103, Me.TextBox105, Me.TextBox161, Me.TextBox107, Me.TextBox110, Me.TextBox111, Me.TextBox168, Me.TextBox112, Me.TextBox113, Me.TextBox114, Me.TextBox119, Me.TextBox171})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        DetailGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup1.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(DetailGroup1)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.632286071777344R), Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    End Sub
End Class
End Namespace
