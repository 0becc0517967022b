Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim TableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup172 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup187 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup194 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup199 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup200 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup202 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup205 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup208 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup211 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup212 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()

        TableGroup160.ReportItem = Me.TextBox282
        TableGroup161.ReportItem = Me.TextBox283

        ' Group3
        '
        TableGroup163.Name = "Group3"
        TableGroup163.ReportItem = Me.TextBox284

        ' Group2
        '
        TableGroup164.Name = "Group2"
        TableGroup164.ReportItem = Me.TextBox285

        ' Group5
        '
        TableGroup165.Name = "Group5"
        TableGroup165.ReportItem = Me.TextBox286

        ' Group7
        '
        TableGroup166.Name = "Group7"
        TableGroup166.ReportItem = Me.TextBox287

        ' group14
        '
        TableGroup167.Name = "group14"
        TableGroup167.ReportItem = Me.TextBox101

        ' Group49
        '
        TableGroup168.Name = "Group49"
        TableGroup168.ReportItem = Me.TextBox288
        '
        TableGroup162.ChildGroups.Add(TableGroup163)
        TableGroup162.ChildGroups.Add(TableGroup164)
        TableGroup162.ChildGroups.Add(TableGroup165)
        TableGroup162.ChildGroups.Add(TableGroup166)
        TableGroup162.ChildGroups.Add(TableGroup167)
        TableGroup162.ChildGroups.Add(TableGroup168)
        TableGroup162.ReportItem = Me.txtDisc15
        '
        ' Group4
        '
        TableGroup170.Name = "Group4"
        TableGroup170.ReportItem = Me.TextBox290

        ' Group8
        '
        TableGroup171.Name = "Group8"
        TableGroup171.ReportItem = Me.TextBox291

        ' Group10
        '
        TableGroup172.Name = "Group10"
        TableGroup172.ReportItem = Me.TextBox292

        ' Group12
        '
        TableGroup173.Name = "Group12"
        TableGroup173.ReportItem = Me.TextBox293

        ' group15
        '
        TableGroup174.Name = "group15"
        TableGroup174.ReportItem = Me.TextBox103

        ' Group53
        '
        TableGroup175.Name = "Group53"
        TableGroup175.ReportItem = Me.TextBox294
        '
        TableGroup169.ChildGroups.Add(TableGroup170)
        TableGroup169.ChildGroups.Add(TableGroup171)
        TableGroup169.ChildGroups.Add(TableGroup172)
        TableGroup169.ChildGroups.Add(TableGroup173)
        TableGroup169.ChildGroups.Add(TableGroup174)
        TableGroup169.ChildGroups.Add(TableGroup175)
        TableGroup169.Name = "Group1"
        TableGroup169.ReportItem = Me.txtDisc16

        ' Group9
        '
        TableGroup177.Name = "Group9"
        TableGroup177.ReportItem = Me.TextBox296

        ' Group13
        '
        TableGroup178.Name = "Group13"
        TableGroup178.ReportItem = Me.TextBox297

        ' Group15
        '
        TableGroup179.Name = "Group15"
        TableGroup179.ReportItem = Me.TextBox298

        ' Group17
        '
        TableGroup180.Name = "Group17"
        TableGroup180.ReportItem = Me.TextBox299

        ' group16
        '
        TableGroup181.Name = "group16"
        TableGroup181.ReportItem = Me.TextBox105

        ' Group55
        '
        TableGroup182.Name = "Group55"
        TableGroup182.ReportItem = Me.TextBox300
        '
        TableGroup176.ChildGroups.Add(TableGroup177)
        TableGroup176.ChildGroups.Add(TableGroup178)
        TableGroup176.ChildGroups.Add(TableGroup179)
        TableGroup176.ChildGroups.Add(TableGroup180)
        TableGroup176.ChildGroups.Add(TableGroup181)
        TableGroup176.ChildGroups.Add(TableGroup182)
        TableGroup176.Name = "Group6"
        TableGroup176.ReportItem = Me.txtDisc17

        ' Group19
        '
        TableGroup184.Name = "Group19"
        TableGroup184.ReportItem = Me.TextBox302

        ' Group21
        '
        TableGroup185.Name = "Group21"
        TableGroup185.ReportItem = Me.TextBox303

        ' Group23
        '
        TableGroup186.Name = "Group23"
        TableGroup186.ReportItem = Me.TextBox304

        ' Group25
        '
        TableGroup187.Name = "Group25"
        TableGroup187.ReportItem = Me.TextBox305

        ' group17
        '
        TableGroup188.Name = "group17"
        TableGroup188.ReportItem = Me.TextBox151

        ' Group57
        '
        TableGroup189.Name = "Group57"
        TableGroup189.ReportItem = Me.TextBox306
        '
        TableGroup183.ChildGroups.Add(TableGroup184)
        TableGroup183.ChildGroups.Add(TableGroup185)
        TableGroup183.ChildGroups.Add(TableGroup186)
        TableGroup183.ChildGroups.Add(TableGroup187)
        TableGroup183.ChildGroups.Add(TableGroup188)
        TableGroup183.ChildGroups.Add(TableGroup189)
        TableGroup183.Name = "Group18"
        TableGroup183.ReportItem = Me.txtDisc18

        ' Group27
        '
        TableGroup191.Name = "Group27"
        TableGroup191.ReportItem = Me.TextBox308

        ' Group14
        '
        TableGroup192.Name = "Group14"
        TableGroup192.ReportItem = Me.TextBox309

        ' Group20
        '
        TableGroup193.Name = "Group20"
        TableGroup193.ReportItem = Me.TextBox310

        ' Group24
        '
        TableGroup194.Name = "Group24"
        TableGroup194.ReportItem = Me.TextBox311

        ' group18
        '
        TableGroup195.Name = "group18"
        TableGroup195.ReportItem = Me.TextBox156

        ' Group59
        '
        TableGroup196.Name = "Group59"
        TableGroup196.ReportItem = Me.TextBox312
        '
        TableGroup190.ChildGroups.Add(TableGroup191)
        TableGroup190.ChildGroups.Add(TableGroup192)
        TableGroup190.ChildGroups.Add(TableGroup193)
        TableGroup190.ChildGroups.Add(TableGroup194)
        TableGroup190.ChildGroups.Add(TableGroup195)
        TableGroup190.ChildGroups.Add(TableGroup196)
        TableGroup190.Name = "Group26"
        TableGroup190.ReportItem = Me.txtDisc19

        ' Group29
        '
        TableGroup198.Name = "Group29"
        TableGroup198.ReportItem = Me.TextBox314

        ' Group16
        '
        TableGroup199.Name = "Group16"
        TableGroup199.ReportItem = Me.TextBox315

        ' Group30
        '
        TableGroup200.Name = "Group30"
        TableGroup200.ReportItem = Me.TextBox316

        ' Group32
        '
        TableGroup201.Name = "Group32"
        TableGroup201.ReportItem = Me.TextBox317

        ' group19
        '
        TableGroup202.Name = "group19"
        TableGroup202.ReportItem = Me.TextBox158

        ' Group46
        '
        TableGroup203.Name = "Group46"
        TableGroup203.ReportItem = Me.TextBox318
        '
        TableGroup197.ChildGroups.Add(TableGroup198)
        TableGroup197.ChildGroups.Add(TableGroup199)
        TableGroup197.ChildGroups.Add(TableGroup200)
        TableGroup197.ChildGroups.Add(TableGroup201)
        TableGroup197.ChildGroups.Add(TableGroup202)
        TableGroup197.ChildGroups.Add(TableGroup203)
        TableGroup197.Name = "Group28"
        TableGroup197.ReportItem = Me.txtDisc20

        ' Group22
        '
        TableGroup205.Name = "Group22"
        TableGroup205.ReportItem = Me.TextBox320

        ' Group33
        '
        TableGroup206.Name = "Group33"
        TableGroup206.ReportItem = Me.TextBox321

        ' Group35
        '
        TableGroup207.Name = "Group35"
        TableGroup207.ReportItem = Me.TextBox322

        ' Group37
        '
        TableGroup208.Name = "Group37"
        TableGroup208.ReportItem = Me.TextBox323

        ' group20
        '
        TableGroup209.Name = "group20"
        TableGroup209.ReportItem = Me.TextBox160

        ' Group50
        '
        TableGroup210.Name = "Group50"
        TableGroup210.ReportItem = Me.TextBox324
        '
        TableGroup204.ChildGroups.Add(TableGroup205)
        TableGroup204.ChildGroups.Add(TableGroup206)
        TableGroup204.ChildGroups.Add(TableGroup207)
        TableGroup204.ChildGroups.Add(TableGroup208)
        TableGroup204.ChildGroups.Add(TableGroup209)
        TableGroup204.ChildGroups.Add(TableGroup210)
        TableGroup204.Name = "Group11"
        TableGroup204.ReportItem = Me.txtDisc21

        ' Group63
        '
        TableGroup211.Name = "Group63"
        TableGroup211.ReportItem = Me.TextBox338
        '
        Me.Table3.ColumnGroups.Add(TableGroup160)
        Me.Table3.ColumnGroups.Add(TableGroup161)
        Me.Table3.ColumnGroups.Add(TableGroup162)
        Me.Table3.ColumnGroups.Add(TableGroup169)
        Me.Table3.ColumnGroups.Add(TableGroup176)
        Me.Table3.ColumnGroups.Add(TableGroup183)
        Me.Table3.ColumnGroups.Add(TableGroup190)
        Me.Table3.ColumnGroups.Add(TableGroup197)
        Me.Table3.ColumnGroups.Add(TableGroup204)
        Me.Table3.ColumnGroups.Add(TableGroup211)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox11, Me.TextBox22, Me.TextBox23, Me.TextBox33, Me.TextBox48, Me.TextBox54, Me.TextBox83, Me.TextBox91, Me.TextBox93, Me.TextBox165, Me.TextBox168, Me.TextBox171, Me.TextBox174, Me.TextBox177, Me.TextBox234, Me.TextBox237, Me.TextBox240, Me.TextBox242, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox102, Me.TextBox104, Me.TextBox141, Me.TextBox155, Me.TextBox157, Me.TextBox159, Me.TextBox161, Me.TextBox169, Me.TextBox185, Me.TextBox190, Me.TextBox191, Me.TextBox163, Me.TextBox282, Me.TextBox283, Me.txtDisc15, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox287, Me.TextBox101, Me.TextBox288, Me.txtDisc16, Me.TextBox290, Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox103, Me.TextBox294, Me.txtDisc17, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox105, Me.TextBox300, Me.txtDisc18, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox151, Me.TextBox306, Me.txtDisc19, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox156, Me.TextBox312, Me.txtDisc20, Me.TextBox314, Me.TextBox315, Me.TextBox316, Me.TextBox317, Me.TextBox158, Me.TextBox318, Me.txtDisc21, Me.TextBox320, Me.TextBox321, Me.TextBox322, Me.TextBox323, Me.TextBox160, Me.TextBox324, Me.TextBox338})
        Me.Table3.KeepTogether = False
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table3.Name = "Table3"
        TableGroup212.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup212.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(TableGroup212)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700008392333984R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))

        ' TextBox2
        '
        FormattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule14.Style.Color = System.Drawing.Color.Navy
        FormattingRule14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule14})
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Num_Ordem"

        ' TextBox11
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule15.Style.Color = System.Drawing.Color.Navy
        FormattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        FormattingRule15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.TextBox11.Multiline = False
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Arial"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Nome"

    End Sub
End Class
End Namespace
