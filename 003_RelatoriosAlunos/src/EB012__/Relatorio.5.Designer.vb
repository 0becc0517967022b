Namespace Relatorios.Alunos.EB012__
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart6()
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox211
        '
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5021064281463623R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox211.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox211.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox211.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox211.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox211.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox211.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox211.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.StyleName = ""
        Me.TextBox211.Value = "= Fields.ResultadoFinal7"
        '
        'TextBox212
        '
        Me.TextBox212.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.251972198486328R), Telerik.Reporting.Drawing.Unit.Cm(3.6999995708465576R))
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.496290445327759R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox212.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox212.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox212.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox212.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox212.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.StyleName = ""
        Me.TextBox212.Value = "= Fields.ResultadoFinal8"
        '
        'TextBox227
        '
        Me.TextBox227.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2563024759292603R), Telerik.Reporting.Drawing.Unit.Cm(2.9000015258789062R))
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.487295150756836R), Telerik.Reporting.Drawing.Unit.Cm(0.6002005934715271R))
        Me.TextBox227.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox227.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox227.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox227.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox227.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox227.Style.Color = System.Drawing.Color.White
        Me.TextBox227.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox227.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox227.StyleName = ""
        Me.TextBox227.Value = "Faltas (Dias)"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.745097160339355R), Telerik.Reporting.Drawing.Unit.Cm(3.2002007961273193R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5066754817962646R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "= Fields.Injustificadas7"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.263181686401367R), Telerik.Reporting.Drawing.Unit.Cm(3.2002007961273193R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.481717586517334R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "= Fields.Injustificadas6"
        '
        'TextBox218
        '
        Me.TextBox218.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.743798017501831R), Telerik.Reporting.Drawing.Unit.Cm(3.2002007961273193R))
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.519183874130249R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox218.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox218.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.StyleName = ""
        Me.TextBox218.Value = "= Fields.Injustificadas5"
        '
        'TextBox219
        '
        Me.TextBox219.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.251972198486328R), Telerik.Reporting.Drawing.Unit.Cm(2.9000015258789062R))
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4962894916534424R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox219.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox219.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox219.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox219.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox219.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox219.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.StyleName = ""
        Me.TextBox219.Value = "= Fields.TotalFaltas8"
        '
        'TextBox224
        '
        Me.TextBox224.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.263182163238525R), Telerik.Reporting.Drawing.Unit.Cm(2.9000015258789062R))
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4817163944244385R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox224.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox224.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox224.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox224.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox224.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox224.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox224.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox224.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox224.StyleName = ""
        Me.TextBox224.Value = "= Fields.TotalFaltas6"
        '
        'TextBox225
        '
        Me.TextBox225.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.749667167663574R), Telerik.Reporting.Drawing.Unit.Cm(2.9000015258789062R))
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4975380897521973R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox225.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.StyleName = ""
        Me.TextBox225.Value = "= Fields.TotalFaltas7"
        '
        'TextBox226
        '
        Me.TextBox226.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.743798017501831R), Telerik.Reporting.Drawing.Unit.Cm(2.9000015258789062R))
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5191845893859863R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox226.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox226.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox226.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox226.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox226.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox226.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox226.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox226.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox226.StyleName = ""
        Me.TextBox226.Value = "= Fields.TotalFaltas5"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.256601333618164R), Telerik.Reporting.Drawing.Unit.Cm(3.2002007961273193R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4916601181030273R), Telerik.Reporting.Drawing.Unit.Cm(0.3000003695487976R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "= Fields.Injustificadas8"
        '
        'GroupHeaderSection3
        '
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'GroupFooterSection4
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.Transferencia", Telerik.Reporting.FilterOperator.Equal, "--"))
        FormattingRule8.Style.Visible = False
        Me.GroupFooterSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9999995231628418R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox213})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'TextBox213
        '
        Me.TextBox213.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.499998539686203R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox213.Style.Color = System.Drawing.Color.Navy
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Fields.Transferencia"
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.499999761581421R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.192291736602783R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.06000018119812R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(5.600000858306885R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table2, Me.TextBox160, Me.TextBox159, Me.TextBox158, Me.TextBox157, Me.TextBox156, Me.TextBox29, Me.TextBox6, Me.TextBox5, Me.TextBox3, Me.TextBox1, Me.TextBox223, Me.TextBox221, Me.TextBox222, Me.TextBox220})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Avaliacoes"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8999996185302734R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.948647975921631R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.296874523162842R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.90000057220459R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox54)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox58)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox60)
        TableGroup103.Name = "tableGroup"
        TableGroup103.ReportItem = Me.TextBox40
        TableGroup104.Name = "tableGroup1"
        TableGroup104.ReportItem = Me.TextBox41
        TableGroup105.Name = "tableGroup2"
        TableGroup105.ReportItem = Me.TextBox42
        TableGroup106.Name = "group"
        TableGroup106.ReportItem = Me.TextBox43
        TableGroup108.Name = "group1"
        TableGroup108.ReportItem = Me.TextBox44
        TableGroup109.Name = "group2"
        TableGroup109.ReportItem = Me.TextBox45
        TableGroup110.Name = "group3"
        TableGroup110.ReportItem = Me.TextBox46
        Me.Table1.ColumnGroups.Add(TableGroup103)
        Me.Table1.ColumnGroups.Add(TableGroup104)
        Me.Table1.ColumnGroups.Add(TableGroup105)
        Me.Table1.ColumnGroups.Add(TableGroup106)
        Me.Table1.ColumnGroups.Add(TableGroup108)
        Me.Table1.ColumnGroups.Add(TableGroup109)
        Me.Table1.ColumnGroups.Add(TableGroup110)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox50, Me.TextBox52, Me.TextBox54, Me.TextBox56, Me.TextBox58, Me.TextBox60, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.Table1.Name = "Table1"
        TableGroup111.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup111.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup111)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.845523834228516R), Telerik.Reporting.Drawing.Unit.Cm(1.09756600856781R))
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Value = "=Fields.AnoEscolaridade"
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Value = "=Fields.AnoLectivo"
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.948647499084473R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Value = "=Fields.EstabelecimentoEnsino"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.296875R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.StyleName = ""
        Me.TextBox54.Value = "=Fields.ProfessorFrequencia"
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox56.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.StyleName = ""
        Me.TextBox56.Value = "=Fields.FaltasDadas"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000010013580322R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "=Fields.ResultadoFinal"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.3718717396259308R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.StyleName = ""
        Me.TextBox60.Value = "=Fields.DiretorEscola"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.AvaliacoesAnuais"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.478264093399048R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox65)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox66)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox95)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox73)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox75)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox120)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox83)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox85)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox87)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox89)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox125)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox97)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox99)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox101)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox105)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox107)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox81)

    End Sub
End Class
End Namespace
