Imports Microsoft.VisualBasic
Imports System
Namespace Relatorios.Alunos.SEC015
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
        
    #Region "Component Designer generated code"

    
    Private Sub InitializeComponentPart22()
        Dim formattingRule54 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim group159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group172 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group187 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group194 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group199 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group200 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group202 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group205 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group208 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group211 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group212 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group213 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group217 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group218 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group220 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group223 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group224 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group226 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim group231 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim formattingRule55 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule56 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        'TextBox423
        '
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox423.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox423.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox423.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox423.Style.Color = System.Drawing.Color.Black
        Me.TextBox423.Style.Font.Name = "Arial"
        Me.TextBox423.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox423.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox423.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox423.Value = "= Fields.AV5"
        '
        'formattingRule54
        '
        formattingRule54.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule54.Style.Visible = False
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule54})
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0594825744628906R)
        Me.GroupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587499260902405R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox610)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox611)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox612)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox613)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox614)
        Me.Table6.Body.SetCellContent(0, 49, Me.TextBox615)
        Me.Table6.Body.SetCellContent(0, 48, Me.TextBox616)
        Me.Table6.Body.SetCellContent(0, 47, Me.TextBox617)
        Me.Table6.Body.SetCellContent(0, 46, Me.TextBox618)
        Me.Table6.Body.SetCellContent(0, 45, Me.TextBox619)
        Me.Table6.Body.SetCellContent(0, 44, Me.TextBox620)
        Me.Table6.Body.SetCellContent(0, 43, Me.TextBox621)
        Me.Table6.Body.SetCellContent(0, 42, Me.TextBox622)
        Me.Table6.Body.SetCellContent(0, 41, Me.TextBox623)
        Me.Table6.Body.SetCellContent(0, 40, Me.TextBox624)
        Me.Table6.Body.SetCellContent(0, 39, Me.TextBox625)
        Me.Table6.Body.SetCellContent(0, 38, Me.TextBox626)
        Me.Table6.Body.SetCellContent(0, 37, Me.TextBox627)
        Me.Table6.Body.SetCellContent(0, 36, Me.TextBox628)
        Me.Table6.Body.SetCellContent(0, 35, Me.TextBox629)
        Me.Table6.Body.SetCellContent(0, 34, Me.TextBox630)
        Me.Table6.Body.SetCellContent(0, 33, Me.TextBox631)
        Me.Table6.Body.SetCellContent(0, 32, Me.TextBox632)
        Me.Table6.Body.SetCellContent(0, 31, Me.TextBox633)
        Me.Table6.Body.SetCellContent(0, 30, Me.TextBox634)
        Me.Table6.Body.SetCellContent(0, 29, Me.TextBox635)
        Me.Table6.Body.SetCellContent(0, 28, Me.TextBox636)
        Me.Table6.Body.SetCellContent(0, 27, Me.TextBox637)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox638)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox639)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox640)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox641)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox642)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox643)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox644)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox645)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox646)
        Me.Table6.Body.SetCellContent(0, 14, Me.TextBox647)
        Me.Table6.Body.SetCellContent(0, 15, Me.TextBox648)
        Me.Table6.Body.SetCellContent(0, 16, Me.TextBox649)
        Me.Table6.Body.SetCellContent(0, 17, Me.TextBox650)
        Me.Table6.Body.SetCellContent(0, 18, Me.TextBox651)
        Me.Table6.Body.SetCellContent(0, 19, Me.TextBox652)
        Me.Table6.Body.SetCellContent(0, 20, Me.TextBox653)
        Me.Table6.Body.SetCellContent(0, 21, Me.TextBox654)
        Me.Table6.Body.SetCellContent(0, 22, Me.TextBox655)
        Me.Table6.Body.SetCellContent(0, 23, Me.TextBox656)
        Me.Table6.Body.SetCellContent(0, 24, Me.TextBox657)
        Me.Table6.Body.SetCellContent(0, 25, Me.TextBox658)
        Me.Table6.Body.SetCellContent(0, 26, Me.TextBox659)
        group159.ReportItem = Me.TextBox660
        group160.ReportItem = Me.TextBox661
        group163.Name = "Group6"
        group163.ReportItem = Me.TextBox662
        group164.Name = "Group4"
        group164.ReportItem = Me.TextBox663
        group165.Name = "Group8"
        group165.ReportItem = Me.TextBox664
        group166.Name = "Group11"
        group166.ReportItem = Me.TextBox665
        group167.Name = "Group14"
        group167.ReportItem = Me.TextBox666
        group161.ChildGroups.Add(group163)
        group161.ChildGroups.Add(group164)
        group161.ChildGroups.Add(group165)
        group161.ChildGroups.Add(group166)
        group161.ChildGroups.Add(group167)
        group161.Name = "Group3"
        group161.ReportItem = Me.TextBox667
        group162.ChildGroups.Add(group161)
        group162.ReportItem = Me.TextBox668
        group170.Name = "Group5"
        group170.ReportItem = Me.TextBox669
        group171.Name = "Group10"
        group171.ReportItem = Me.TextBox670
        group172.Name = "Group15"
        group172.ReportItem = Me.TextBox671
        group173.Name = "Group18"
        group173.ReportItem = Me.TextBox672
        group174.Name = "Group21"
        group174.ReportItem = Me.TextBox673
        group168.ChildGroups.Add(group170)
        group168.ChildGroups.Add(group171)
        group168.ChildGroups.Add(group172)
        group168.ChildGroups.Add(group173)
        group168.ChildGroups.Add(group174)
        group168.Name = "Group2"
        group168.ReportItem = Me.TextBox134
        group169.ChildGroups.Add(group168)
        group169.Name = "Group1"
        group169.ReportItem = Me.TextBox675
        group177.Name = "Group12"
        group177.ReportItem = Me.TextBox676
        group178.Name = "Group17"
        group178.ReportItem = Me.TextBox677
        group179.Name = "Group22"
        group179.ReportItem = Me.TextBox678
        group180.Name = "Group25"
        group180.ReportItem = Me.TextBox679
        group181.Name = "Group28"
        group181.ReportItem = Me.TextBox680
        group175.ChildGroups.Add(group177)
        group175.ChildGroups.Add(group178)
        group175.ChildGroups.Add(group179)
        group175.ChildGroups.Add(group180)
        group175.ChildGroups.Add(group181)
        group175.Name = "Group9"
        group175.ReportItem = Me.TextBox681
        group176.ChildGroups.Add(group175)
        group176.Name = "Group7"
        group176.ReportItem = Me.TextBox682
        group183.Name = "Group19"
        group183.ReportItem = Me.TextBox683
        group184.Name = "Group24"
        group184.ReportItem = Me.TextBox684
        group185.Name = "Group29"
        group185.ReportItem = Me.TextBox685
        group186.Name = "Group32"
        group186.ReportItem = Me.TextBox686
        group187.Name = "Group35"
        group187.ReportItem = Me.TextBox687
        group182.ChildGroups.Add(group183)
        group182.ChildGroups.Add(group184)
        group182.ChildGroups.Add(group185)
        group182.ChildGroups.Add(group186)
        group182.ChildGroups.Add(group187)
        group182.Name = "Group16"
        group182.ReportItem = Me.TextBox688
        group188.ChildGroups.Add(group182)
        group188.Name = "Group13"
        group188.ReportItem = Me.TextBox689
        group189.Name = "Group26"
        group189.ReportItem = Me.TextBox690
        group190.Name = "Group31"
        group190.ReportItem = Me.TextBox691
        group191.Name = "Group36"
        group191.ReportItem = Me.TextBox692
        group192.Name = "Group39"
        group192.ReportItem = Me.TextBox693
        group193.Name = "Group42"
        group193.ReportItem = Me.TextBox694
        group194.ChildGroups.Add(group189)
        group194.ChildGroups.Add(group190)
        group194.ChildGroups.Add(group191)
        group194.ChildGroups.Add(group192)
        group194.ChildGroups.Add(group193)
        group194.Name = "Group23"
        group194.ReportItem = Me.TextBox695
        group195.ChildGroups.Add(group194)
        group195.Name = "Group20"
        group195.ReportItem = Me.TextBox696
        group196.Name = "Group33"
        group196.ReportItem = Me.TextBox697
        group197.Name = "Group38"
        group197.ReportItem = Me.TextBox698
        group198.Name = "Group43"
        group198.ReportItem = Me.TextBox699
        group199.Name = "Group46"
        group199.ReportItem = Me.TextBox700
        group200.Name = "Group49"
        group200.ReportItem = Me.TextBox701
        group201.ChildGroups.Add(group196)
        group201.ChildGroups.Add(group197)
        group201.ChildGroups.Add(group198)
        group201.ChildGroups.Add(group199)
        group201.ChildGroups.Add(group200)
        group201.Name = "Group30"
        group201.ReportItem = Me.TextBox702
        group202.ChildGroups.Add(group201)
        group202.Name = "Group27"
        group202.ReportItem = Me.TextBox703
        group205.Name = "Group40"
        group205.ReportItem = Me.TextBox704
        group206.Name = "Group45"
        group206.ReportItem = Me.TextBox705
        group207.Name = "Group50"
        group207.ReportItem = Me.TextBox706
        group208.Name = "Group53"
        group208.ReportItem = Me.TextBox707
        group209.Name = "Group56"
        group209.ReportItem = Me.TextBox708
        group203.ChildGroups.Add(group205)
        group203.ChildGroups.Add(group206)
        group203.ChildGroups.Add(group207)
        group203.ChildGroups.Add(group208)
        group203.ChildGroups.Add(group209)
        group203.Name = "Group37"
        group203.ReportItem = Me.TextBox709
        group204.ChildGroups.Add(group203)
        group204.Name = "Group34"
        group204.ReportItem = Me.TextBox710
        group212.Name = "Group47"
        group212.ReportItem = Me.TextBox711
        group213.Name = "Group52"
        group213.ReportItem = Me.TextBox712
        group214.Name = "Group57"
        group214.ReportItem = Me.TextBox713
        group215.Name = "Group60"
        group215.ReportItem = Me.TextBox714
        group216.Name = "Group63"
        group216.ReportItem = Me.TextBox715
        group210.ChildGroups.Add(group212)
        group210.ChildGroups.Add(group213)
        group210.ChildGroups.Add(group214)
        group210.ChildGroups.Add(group215)
        group210.ChildGroups.Add(group216)
        group210.Name = "Group44"
        group210.ReportItem = Me.TextBox716
        group211.ChildGroups.Add(group210)
        group211.Name = "Group41"
        group211.ReportItem = Me.TextBox717
        group219.Name = "Group54"
        group219.ReportItem = Me.TextBox718
        group220.Name = "Group59"
        group220.ReportItem = Me.TextBox719
        group221.Name = "Group64"
        group221.ReportItem = Me.TextBox720
        group222.Name = "Group67"
        group222.ReportItem = Me.TextBox721
        group223.Name = "Group70"
        group223.ReportItem = Me.TextBox722
        group217.ChildGroups.Add(group219)
        group217.ChildGroups.Add(group220)
        group217.ChildGroups.Add(group221)
        group217.ChildGroups.Add(group222)
        group217.ChildGroups.Add(group223)
        group217.Name = "Group51"
        group217.ReportItem = Me.TextBox723
        group218.ChildGroups.Add(group217)
        group218.Name = "Group48"
        group218.ReportItem = Me.TextBox724
        group224.Name = "Group55"
        group224.ReportItem = Me.TextBox725
        group225.Name = "Group58"
        group225.ReportItem = Me.TextBox726
        group226.Name = "Group61"
        group226.ReportItem = Me.TextBox727
        Me.Table6.ColumnGroups.Add(group159)
        Me.Table6.ColumnGroups.Add(group160)
        Me.Table6.ColumnGroups.Add(group162)
        Me.Table6.ColumnGroups.Add(group169)
        Me.Table6.ColumnGroups.Add(group176)
        Me.Table6.ColumnGroups.Add(group188)
        Me.Table6.ColumnGroups.Add(group195)
        Me.Table6.ColumnGroups.Add(group202)
        Me.Table6.ColumnGroups.Add(group204)
        Me.Table6.ColumnGroups.Add(group211)
        Me.Table6.ColumnGroups.Add(group218)
        Me.Table6.ColumnGroups.Add(group224)
        Me.Table6.ColumnGroups.Add(group225)
        Me.Table6.ColumnGroups.Add(group226)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox610, Me.TextBox611, Me.TextBox612, Me.TextBox613, Me.TextBox614, Me.TextBox615, Me.TextBox616, Me.TextBox617, Me.TextBox618, Me.TextBox619, Me.TextBox620, Me.TextBox621, Me.TextBox622, Me.TextBox623, Me.TextBox624, Me.TextBox625, Me.TextBox626, Me.TextBox627, Me.TextBox628, Me.TextBox629, Me.TextBox630, Me.TextBox631, Me.TextBox632, Me.TextBox633, Me.TextBox634, Me.TextBox635, Me.TextBox636, Me.TextBox637, Me.TextBox638, Me.TextBox639, Me.TextBox640, Me.TextBox641, Me.TextBox642, Me.TextBox643, Me.TextBox644, Me.TextBox645, Me.TextBox646, Me.TextBox647, Me.TextBox648, Me.TextBox649, Me.TextBox650, Me.TextBox651, Me.TextBox652, Me.TextBox653, Me.TextBox654, Me.TextBox655, Me.TextBox656, Me.TextBox657, Me.TextBox658, Me.TextBox659, Me.TextBox660, Me.TextBox661, Me.TextBox668, Me.TextBox667, Me.TextBox662, Me.TextBox663, Me.TextBox664, Me.TextBox665, Me.TextBox666, Me.TextBox675, Me.TextBox134, Me.TextBox669, Me.TextBox670, Me.TextBox671, Me.TextBox672, Me.TextBox673, Me.TextBox682, Me.TextBox681, Me.TextBox676, Me.TextBox677, Me.TextBox678, Me.TextBox679, Me.TextBox680, Me.TextBox689, Me.TextBox688, Me.TextBox683, Me.TextBox684, Me.TextBox685, Me.TextBox686, Me.TextBox687, Me.TextBox696, Me.TextBox695, Me.TextBox690, Me.TextBox691, Me.TextBox692, Me.TextBox693, Me.TextBox694, Me.TextBox703, Me.TextBox702, Me.TextBox697, Me.TextBox698, Me.TextBox699, Me.TextBox700, Me.TextBox701, Me.TextBox710, Me.TextBox709, Me.TextBox704, Me.TextBox705, Me.TextBox706, Me.TextBox707, Me.TextBox708, Me.TextBox717, Me.TextBox716, Me.TextBox711, Me.TextBox712, Me.TextBox713, Me.TextBox714, Me.TextBox715, Me.TextBox724, Me.TextBox723, Me.TextBox718, Me.TextBox719, Me.TextBox720, Me.TextBox721, Me.TextBox722, Me.TextBox725, Me.TextBox726, Me.TextBox727})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.059481993317604065R))
        Me.Table6.Name = "Table6"
        group231.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group231.Name = "DetailGroup"
        Me.Table6.RowGroups.Add(group231)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'formattingRule55
        '
        formattingRule55.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule55.Style.Color = System.Drawing.Color.Navy
        formattingRule55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        formattingRule55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox610.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule55})
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9998998045921326R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox610.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox610.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox610.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox610.Style.Color = System.Drawing.Color.Black
        Me.TextBox610.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox610.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox610.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox610.Value = "= Fields.NMatricula"
        '
        'formattingRule56
        '
        formattingRule56.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule56.Style.Color = System.Drawing.Color.Navy
        formattingRule56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        formattingRule56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox611.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule56})
        Me.TextBox611.Name = "TextBox611"
        Me.TextBox611.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox611.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox611.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox611.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox611.Style.Color = System.Drawing.Color.Black
        Me.TextBox611.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox611.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox611.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox611.Value = "= Fields.Nome"
    End Sub

    
#End Region

End Class
End Namespace
