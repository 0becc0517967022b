Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Class Sub_DistribuicaoDaAvaliacaoDosAlunos
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As DetailSection
    Friend WithEvents Table6 As Table
    Friend WithEvents TextBox196 As TextBox
    Friend WithEvents TextBox198 As TextBox
    Friend WithEvents TextBox200 As TextBox
    Friend WithEvents TextBox203 As TextBox
    Friend WithEvents TextBox205 As TextBox
    Friend WithEvents TextBox207 As TextBox
    Friend WithEvents TextBox195 As TextBox
    Friend WithEvents TextBox197 As TextBox
    Friend WithEvents TextBox199 As TextBox
    Friend WithEvents TextBox202 As TextBox
    Friend WithEvents TextBox204 As TextBox
    Friend WithEvents TextBox206 As TextBox
    Friend WithEvents Panel12 As Panel
    Friend WithEvents txtGlobal_TotalTurma As TextBox
    Friend WithEvents txtGlobal_TotalAno As TextBox
    Friend WithEvents txtGlobal_MediaTurma As TextBox
    Friend WithEvents txtGlobal_MediaAno As TextBox
    Friend WithEvents txtGlobal_Desvio As TextBox
    Friend WithEvents TextBox208 As TextBox
    Friend WithEvents Table11 As Table
    Friend WithEvents Panel17 As Panel
    Friend WithEvents TextBox293 As TextBox
    Friend WithEvents groupHeaderSection7 As GroupHeaderSection
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox301 As TextBox
    Friend WithEvents TextBox302 As TextBox
    Friend WithEvents TextBox300 As TextBox
    Friend WithEvents TextBox306 As TextBox
    Friend WithEvents TextBox307 As TextBox
    Friend WithEvents ObjectDataSource1 As ObjectDataSource
    Private Sub InitializeComponent()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim detailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group44 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule9 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.txtGlobal_TotalTurma = New Telerik.Reporting.TextBox()
        Me.txtGlobal_TotalAno = New Telerik.Reporting.TextBox()
        Me.txtGlobal_MediaTurma = New Telerik.Reporting.TextBox()
        Me.txtGlobal_MediaAno = New Telerik.Reporting.TextBox()
        Me.txtGlobal_Desvio = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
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
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "Habilitações"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox197.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox197.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox197.Style.Color = System.Drawing.Color.Navy
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "Nº Alunos Turma"
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox199.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox199.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox199.Style.Color = System.Drawing.Color.Navy
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "Nº Alunos Ano"
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox202.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox202.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.Color = System.Drawing.Color.Navy
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.StyleName = ""
        Me.TextBox202.Value = "Média Turma"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Navy
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.StyleName = ""
        Me.TextBox204.Value = "Média    Ano"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.82020825147628784R))
        Me.TextBox206.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox206.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox206.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.Color = System.Drawing.Color.Navy
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.StyleName = ""
        Me.TextBox206.Value = "Desvio"
        '
        'groupHeaderSection7
        '
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9114106893539429R)
        Me.groupHeaderSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6, Me.Panel12})
        Me.groupHeaderSection7.KeepTogether = False
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupHeaderSection7.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'Table6
        '
        Me.Table6.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Distribuicoes")})
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5909026861190796R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox196)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox198)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox200)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox203)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox205)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox207)
        tableGroup15.Name = "tableGroup15"
        tableGroup15.ReportItem = Me.TextBox195
        tableGroup16.Name = "tableGroup16"
        tableGroup16.ReportItem = Me.TextBox197
        tableGroup17.Name = "tableGroup17"
        tableGroup17.ReportItem = Me.TextBox199
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox202
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox204
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox206
        Me.Table6.ColumnGroups.Add(tableGroup15)
        Me.Table6.ColumnGroups.Add(tableGroup16)
        Me.Table6.ColumnGroups.Add(tableGroup17)
        Me.Table6.ColumnGroups.Add(group34)
        Me.Table6.ColumnGroups.Add(group35)
        Me.Table6.ColumnGroups.Add(group36)
        Me.Table6.ColumnHeadersPrintOnEveryPage = True
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox196, Me.TextBox198, Me.TextBox200, Me.TextBox203, Me.TextBox205, Me.TextBox207, Me.TextBox195, Me.TextBox197, Me.TextBox199, Me.TextBox202, Me.TextBox204, Me.TextBox206})
        Me.Table6.KeepTogether = False
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table6.Name = "Table6"
        detailTableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup5.Name = "detailTableGroup5"
        Me.Table6.RowGroups.Add(detailTableGroup5)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.79754638671875R), Telerik.Reporting.Drawing.Unit.Cm(1.4111111164093018R))
        '
        'TextBox196
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table6"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule5.Style.Color = System.Drawing.Color.Navy
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table6"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule6.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        FormattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.29754638671875R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "=Fields.Habilitacao"
        '
        'TextBox198
        '
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "=Fields.TotalTurma"
        '
        'TextBox200
        '
        Me.TextBox200.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox200.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "=Fields.TotalAno"
        '
        'TextBox203
        '
        Me.TextBox203.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.StyleName = ""
        Me.TextBox203.Value = "=Fields.MediaTurma"
        '
        'TextBox205
        '
        Me.TextBox205.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.StyleName = ""
        Me.TextBox205.Value = "=Fields.MediaAno"
        '
        'TextBox207
        '
        Me.TextBox207.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5, FormattingRule6})
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.59090274572372437R))
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.StyleName = ""
        Me.TextBox207.Value = "=Fields.Desvio"
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtGlobal_TotalTurma, Me.txtGlobal_TotalAno, Me.txtGlobal_MediaTurma, Me.txtGlobal_MediaAno, Me.txtGlobal_Desvio, Me.TextBox208})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4114112854003906R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.Panel12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'txtGlobal_TotalTurma
        '
        Me.txtGlobal_TotalTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2977471351623535R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGlobal_TotalTurma.Name = "txtGlobal_TotalTurma"
        Me.txtGlobal_TotalTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.txtGlobal_TotalTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGlobal_TotalTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGlobal_TotalTurma.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtGlobal_TotalTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGlobal_TotalTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGlobal_TotalTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGlobal_TotalTurma.Value = "= Fields.Globais.Global_TotalTurma"
        '
        'txtGlobal_TotalAno
        '
        Me.txtGlobal_TotalAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGlobal_TotalAno.Name = "txtGlobal_TotalAno"
        Me.txtGlobal_TotalAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.txtGlobal_TotalAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGlobal_TotalAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGlobal_TotalAno.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtGlobal_TotalAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGlobal_TotalAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGlobal_TotalAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGlobal_TotalAno.Value = "= Fields.Globais.Global_TotalAno"
        '
        'txtGlobal_MediaTurma
        '
        Me.txtGlobal_MediaTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGlobal_MediaTurma.Name = "txtGlobal_MediaTurma"
        Me.txtGlobal_MediaTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.txtGlobal_MediaTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGlobal_MediaTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGlobal_MediaTurma.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtGlobal_MediaTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGlobal_MediaTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGlobal_MediaTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGlobal_MediaTurma.Value = "= Fields.Globais.Global_MediaTurma"
        '
        'txtGlobal_MediaAno
        '
        Me.txtGlobal_MediaAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGlobal_MediaAno.Name = "txtGlobal_MediaAno"
        Me.txtGlobal_MediaAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.txtGlobal_MediaAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGlobal_MediaAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGlobal_MediaAno.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtGlobal_MediaAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGlobal_MediaAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGlobal_MediaAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGlobal_MediaAno.Value = "= Fields.Globais.Global_MediaAno"
        '
        'txtGlobal_Desvio
        '
        Me.txtGlobal_Desvio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297748565673828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtGlobal_Desvio.Name = "txtGlobal_Desvio"
        Me.txtGlobal_Desvio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.502253770828247R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.txtGlobal_Desvio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtGlobal_Desvio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtGlobal_Desvio.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtGlobal_Desvio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtGlobal_Desvio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtGlobal_Desvio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtGlobal_Desvio.Value = "= Fields.Globais.Global_Desvio"
        '
        'TextBox208
        '
        Me.TextBox208.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547340393066R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox208.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox208.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "Global"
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
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.76729166507720947R))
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
        'group44
        '
        group44.GroupHeader = Me.groupHeaderSection7
        group44.Name = "group44"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group44})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection7})
        Me.Name = "Relatorio_EB135"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule9.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule9})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(12.800002098083496R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
