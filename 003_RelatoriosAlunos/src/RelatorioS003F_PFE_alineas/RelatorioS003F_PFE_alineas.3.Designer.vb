Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart8()
        Dim FormattingRule88 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule89 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule90 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule91 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule92 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule93 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule94 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule95 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule96 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule97 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule98 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule99 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule100 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule101 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule102 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule103 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule104 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule105 As New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox99
        '
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.CF7"
        '
        'FormattingRule88
        '
        FormattingRule88.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule88.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule89
        '
        FormattingRule89.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule89.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule89.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule89.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox101
        '
        Me.TextBox101.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule88, FormattingRule89})
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4499998986721039R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Color = System.Drawing.Color.Black
        Me.TextBox101.Style.Font.Name = "Arial"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "= Fields.CIF7"
        '
        'FormattingRule90
        '
        FormattingRule90.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule90.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule91
        '
        FormattingRule91.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule91.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule91.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox105
        '
        Me.TextBox105.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule90, FormattingRule91})
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox105.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Color = System.Drawing.Color.Black
        Me.TextBox105.Style.Font.Name = "Arial"
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "= Fields.AL7"
        '
        'FormattingRule92
        '
        FormattingRule92.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule92.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule93
        '
        FormattingRule93.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule93.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule93.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule93.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox50
        '
        Me.TextBox50.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule92, FormattingRule93})
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999995827674866R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Name = "Arial"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.AV7"
        '
        'FormattingRule94
        '
        FormattingRule94.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule94.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule95
        '
        FormattingRule95.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule95.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule95.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule95.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox51
        '
        Me.TextBox51.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule94, FormattingRule95})
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4499998986721039R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Name = "Arial"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.AV6"
        '
        'FormattingRule96
        '
        FormattingRule96.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule96.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule97
        '
        FormattingRule97.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule97.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule97.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule97.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox57
        '
        Me.TextBox57.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule96, FormattingRule97})
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Name = "Arial"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox57.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.AV5"
        '
        'FormattingRule98
        '
        FormattingRule98.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule98.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule99
        '
        FormattingRule99.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule99.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule99.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule99.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox59
        '
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule98, FormattingRule99})
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "Arial"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.AV4"
        '
        'FormattingRule100
        '
        FormattingRule100.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule100.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule101
        '
        FormattingRule101.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule101.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule101.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule101.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox60
        '
        Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule100, FormattingRule101})
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Name = "Arial"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.AV3"
        '
        'FormattingRule102
        '
        FormattingRule102.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule102.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule103
        '
        FormattingRule103.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule103.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule103.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule103.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox63
        '
        Me.TextBox63.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule102, FormattingRule103})
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Name = "Arial"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= Fields.AV2"
        '
        'FormattingRule104
        '
        FormattingRule104.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.NotEqual, "0"))
        FormattingRule104.Style.Color = System.Drawing.Color.Navy
        '
        'FormattingRule105
        '
        FormattingRule105.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule105.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule105.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule105.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox35
        '
        Me.TextBox35.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule104, FormattingRule105})
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Font.Name = "Arial"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= Fields.AV1"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.807441711425781R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(46.77507781982422R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725002288818359R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001811981201R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725001335144043R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725000858306885R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.725000381469727R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(21.014482498168945R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.406472206115723R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox64)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox65)
        Me.Table3.Body.SetCellContent(0, 42, Me.TextBox95)
        Me.Table3.Body.SetCellContent(0, 43, Me.TextBox96)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox175)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox67)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox68)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox69)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox195)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox71)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox76)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox89)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox97)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox104)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox111)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox72)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox77)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox90)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox98)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox106)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox112)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox73)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox86)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox92)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox100)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox108)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox117)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox74)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox87)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox93)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox102)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox109)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox203)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox198)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox206)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox209)
        Me.Table3.Body.SetCellContent(0, 34, Me.TextBox217)
        Me.Table3.Body.SetCellContent(0, 35, Me.TextBox212)
        Me.Table3.Body.SetCellContent(0, 36, Me.TextBox220)
        Me.Table3.Body.SetCellContent(0, 37, Me.TextBox221)
        Me.Table3.Body.SetCellContent(0, 38, Me.TextBox237)
        Me.Table3.Body.SetCellContent(0, 39, Me.TextBox238)
        Me.Table3.Body.SetCellContent(0, 40, Me.TextBox232)
        Me.Table3.Body.SetCellContent(0, 41, Me.TextBox226)
    End Sub
End Class
End Namespace
