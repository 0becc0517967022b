Namespace Relatorios.Alunos.SEC015
Partial Class Relatorio

    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart24()
        Dim formattingRule73 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule74 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim TableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox659.Name = "TextBox659"
        Me.TextBox659.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox659.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox659.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox659.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox659.Style.Color = System.Drawing.Color.Black
        Me.TextBox659.Style.Font.Name = "Arial"
        Me.TextBox659.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox659.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox659.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox659.Value = "= Fields.AV5"
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox2, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox8})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4902081489562988R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.75R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1781246662139893R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Value = " "
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.3106167316436768R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox8.Value = " "
        formattingRule73.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule73.Style.Visible = False
        formattingRule74.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde18Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule74.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule73, formattingRule74})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0405182838439941R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.detail.Name = "detail"
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.3050007820129395R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000004768371582R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.85874992609024048R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox18)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox19)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox20)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox21)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox22)
        Me.Table2.Body.SetCellContent(0, 49, Me.TextBox23)
        Me.Table2.Body.SetCellContent(0, 48, Me.TextBox24)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox26)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox29)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox30)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox31)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox32)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox33)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox34)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox35)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox36)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox38)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox40)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox41)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox45)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox48)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox50)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox52)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox55)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox58)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox59)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox60)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox62)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox64)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox65)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox66)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox67)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox68)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox70)
        TableGroup3.ReportItem = Me.TextBox71
        TableGroup4.ReportItem = Me.TextBox72
        TableGroup7.Name = "Group6"
        TableGroup7.ReportItem = Me.TextBox73
        TableGroup8.Name = "Group4"
        TableGroup8.ReportItem = Me.TextBox74
        TableGroup9.Name = "Group8"
        TableGroup9.ReportItem = Me.TextBox75
        TableGroup10.Name = "Group11"
        TableGroup10.ReportItem = Me.TextBox76
        TableGroup11.Name = "Group14"
        TableGroup11.ReportItem = Me.TextBox77
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.ChildGroups.Add(TableGroup9)
        TableGroup6.ChildGroups.Add(TableGroup10)
        TableGroup6.ChildGroups.Add(TableGroup11)
        TableGroup6.Name = "Group3"
        TableGroup6.ReportItem = Me.TextBox78
        TableGroup5.ChildGroups.Add(TableGroup6)
        TableGroup5.ReportItem = Me.TextBox79
        TableGroup14.Name = "Group5"
        TableGroup14.ReportItem = Me.TextBox80
        TableGroup15.Name = "Group10"
        TableGroup15.ReportItem = Me.TextBox81
        TableGroup16.Name = "Group15"
        TableGroup16.ReportItem = Me.TextBox82
        TableGroup17.Name = "Group18"
        TableGroup17.ReportItem = Me.TextBox131
        TableGroup18.Name = "Group21"
        TableGroup18.ReportItem = Me.TextBox133
        TableGroup13.ChildGroups.Add(TableGroup14)
        TableGroup13.ChildGroups.Add(TableGroup15)
        TableGroup13.ChildGroups.Add(TableGroup16)
        TableGroup13.ChildGroups.Add(TableGroup17)
        TableGroup13.ChildGroups.Add(TableGroup18)
        TableGroup13.Name = "Group2"
        TableGroup13.ReportItem = Me.TextBox151
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Name = "Group1"
        TableGroup12.ReportItem = Me.TextBox135
        TableGroup21.Name = "Group12"
        TableGroup21.ReportItem = Me.TextBox136
        TableGroup22.Name = "Group17"
        TableGroup22.ReportItem = Me.TextBox137
        TableGroup23.Name = "Group22"
        TableGroup23.ReportItem = Me.TextBox141
        TableGroup24.Name = "Group25"
        TableGroup24.ReportItem = Me.TextBox142
        TableGroup25.Name = "Group28"
        TableGroup25.ReportItem = Me.TextBox143
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.ChildGroups.Add(TableGroup22)
        TableGroup20.ChildGroups.Add(TableGroup23)
        TableGroup20.ChildGroups.Add(TableGroup24)
        TableGroup20.ChildGroups.Add(TableGroup25)
        TableGroup20.Name = "Group9"
        TableGroup20.ReportItem = Me.TextBox148
        TableGroup19.ChildGroups.Add(TableGroup20)
        TableGroup19.Name = "Group7"
        TableGroup19.ReportItem = Me.TextBox153
        TableGroup28.Name = "Group19"
        TableGroup28.ReportItem = Me.TextBox155
        TableGroup29.Name = "Group24"
        TableGroup29.ReportItem = Me.TextBox157
        TableGroup30.Name = "Group29"
        TableGroup30.ReportItem = Me.TextBox160
        TableGroup31.Name = "Group32"
        TableGroup31.ReportItem = Me.TextBox161
        TableGroup32.Name = "Group35"
        TableGroup32.ReportItem = Me.TextBox165
        TableGroup27.ChildGroups.Add(TableGroup28)
        TableGroup27.ChildGroups.Add(TableGroup29)
        TableGroup27.ChildGroups.Add(TableGroup30)
        TableGroup27.ChildGroups.Add(TableGroup31)
        TableGroup27.ChildGroups.Add(TableGroup32)
        TableGroup27.Name = "Group16"
        TableGroup27.ReportItem = Me.TextBox167
        TableGroup26.ChildGroups.Add(TableGroup27)
        TableGroup26.Name = "Group13"
        TableGroup26.ReportItem = Me.TextBox169
        TableGroup35.Name = "Group26"
        TableGroup35.ReportItem = Me.TextBox172
        TableGroup36.Name = "Group31"
        TableGroup36.ReportItem = Me.TextBox173
        TableGroup37.Name = "Group36"
        TableGroup37.ReportItem = Me.TextBox177
        TableGroup38.Name = "Group39"
        TableGroup38.ReportItem = Me.TextBox179
        TableGroup39.Name = "Group42"
        TableGroup39.ReportItem = Me.TextBox181
        TableGroup34.ChildGroups.Add(TableGroup35)
        TableGroup34.ChildGroups.Add(TableGroup36)
        TableGroup34.ChildGroups.Add(TableGroup37)
        TableGroup34.ChildGroups.Add(TableGroup38)
        TableGroup34.ChildGroups.Add(TableGroup39)
        TableGroup34.Name = "Group23"
        TableGroup34.ReportItem = Me.TextBox184
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Name = "Group20"
        TableGroup33.ReportItem = Me.TextBox185
        TableGroup42.Name = "Group33"
        TableGroup42.ReportItem = Me.TextBox189
        TableGroup43.Name = "Group38"
        TableGroup43.ReportItem = Me.TextBox191
        TableGroup44.Name = "Group43"
        TableGroup44.ReportItem = Me.TextBox193
        TableGroup45.Name = "Group46"
        TableGroup45.ReportItem = Me.TextBox196
        TableGroup46.Name = "Group49"
        TableGroup46.ReportItem = Me.TextBox197
        TableGroup41.ChildGroups.Add(TableGroup42)
        TableGroup41.ChildGroups.Add(TableGroup43)
        TableGroup41.ChildGroups.Add(TableGroup44)
        TableGroup41.ChildGroups.Add(TableGroup45)
        TableGroup41.ChildGroups.Add(TableGroup46)
        TableGroup41.Name = "Group30"
        TableGroup41.ReportItem = Me.TextBox201
        TableGroup40.ChildGroups.Add(TableGroup41)
        TableGroup40.Name = "Group27"
        TableGroup40.ReportItem = Me.TextBox203
        TableGroup49.Name = "Group40"
        TableGroup49.ReportItem = Me.TextBox205
        TableGroup50.Name = "Group45"
        TableGroup50.ReportItem = Me.TextBox208
        TableGroup51.Name = "Group50"
        TableGroup51.ReportItem = Me.TextBox209
        TableGroup52.Name = "Group53"
        TableGroup52.ReportItem = Me.TextBox213
        TableGroup53.Name = "Group56"
        TableGroup53.ReportItem = Me.TextBox215
        TableGroup48.ChildGroups.Add(TableGroup49)
        TableGroup48.ChildGroups.Add(TableGroup50)
        TableGroup48.ChildGroups.Add(TableGroup51)
        TableGroup48.ChildGroups.Add(TableGroup52)
        TableGroup48.ChildGroups.Add(TableGroup53)
        TableGroup48.Name = "Group37"
        TableGroup48.ReportItem = Me.TextBox217
        TableGroup47.ChildGroups.Add(TableGroup48)
        TableGroup47.Name = "Group34"
        TableGroup47.ReportItem = Me.TextBox220
        TableGroup56.Name = "Group47"
        TableGroup56.ReportItem = Me.TextBox221
        TableGroup57.Name = "Group52"
        TableGroup57.ReportItem = Me.TextBox225
        TableGroup58.Name = "Group57"
        TableGroup58.ReportItem = Me.TextBox227
        TableGroup59.Name = "Group60"
        TableGroup59.ReportItem = Me.TextBox229
        TableGroup60.Name = "Group63"
        TableGroup60.ReportItem = Me.TextBox232
        TableGroup55.ChildGroups.Add(TableGroup56)
        TableGroup55.ChildGroups.Add(TableGroup57)
        TableGroup55.ChildGroups.Add(TableGroup58)
        TableGroup55.ChildGroups.Add(TableGroup59)
        TableGroup55.ChildGroups.Add(TableGroup60)
        TableGroup55.Name = "Group44"
        TableGroup55.ReportItem = Me.TextBox233
        TableGroup54.ChildGroups.Add(TableGroup55)
        TableGroup54.Name = "Group41"
        TableGroup54.ReportItem = Me.TextBox235
        TableGroup63.Name = "Group54"
        TableGroup63.ReportItem = Me.TextBox237
        TableGroup64.Name = "Group59"
        TableGroup64.ReportItem = Me.TextBox241
        TableGroup65.Name = "Group64"
        TableGroup65.ReportItem = Me.TextBox243
        TableGroup66.Name = "Group67"
        TableGroup66.ReportItem = Me.TextBox245
        TableGroup67.Name = "Group70"
        TableGroup67.ReportItem = Me.TextBox246
        TableGroup62.ChildGroups.Add(TableGroup63)
        TableGroup62.ChildGroups.Add(TableGroup64)
        TableGroup62.ChildGroups.Add(TableGroup65)
        TableGroup62.ChildGroups.Add(TableGroup66)
        TableGroup62.ChildGroups.Add(TableGroup67)
        TableGroup62.Name = "Group51"
        TableGroup62.ReportItem = Me.TextBox247
        TableGroup61.ChildGroups.Add(TableGroup62)
        TableGroup61.Name = "Group48"
        TableGroup61.ReportItem = Me.TextBox249
        TableGroup68.Name = "Group55"
        TableGroup68.ReportItem = Me.TextBox251
        TableGroup69.Name = "Group58"
        TableGroup69.ReportItem = Me.TextBox253
        TableGroup70.Name = "Group61"
        TableGroup70.ReportItem = Me.TextBox255
        Me.Table2.ColumnGroups.Add(TableGroup3)
        Me.Table2.ColumnGroups.Add(TableGroup4)
        Me.Table2.ColumnGroups.Add(TableGroup5)
        Me.Table2.ColumnGroups.Add(TableGroup12)
        Me.Table2.ColumnGroups.Add(TableGroup19)
        Me.Table2.ColumnGroups.Add(TableGroup26)
        Me.Table2.ColumnGroups.Add(TableGroup33)
        Me.Table2.ColumnGroups.Add(TableGroup40)
        Me.Table2.ColumnGroups.Add(TableGroup47)
        Me.Table2.ColumnGroups.Add(TableGroup54)
        Me.Table2.ColumnGroups.Add(TableGroup61)
        Me.Table2.ColumnGroups.Add(TableGroup68)
        Me.Table2.ColumnGroups.Add(TableGroup69)
        Me.Table2.ColumnGroups.Add(TableGroup70)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox79, Me.TextBox78, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox135, Me.TextBox151, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox131, Me.TextBox133, Me.TextBox153, Me.TextBox148, Me.TextBox136, Me.TextBox137, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox169, Me.TextBox167, Me.TextBox155, Me.TextBox157, Me.TextBox160, Me.TextBox161, Me.TextBox165, Me.TextBox185, Me.TextBox184, Me.TextBox172, Me.TextBox173, Me.TextBox177, Me.TextBox179, Me.TextBox181, Me.TextBox203, Me.TextBox201, Me.TextBox189, Me.TextBox191, Me.TextBox193, Me.TextBox196, Me.TextBox197, Me.TextBox220, Me.TextBox217, Me.TextBox205, Me.TextBox208, Me.TextBox209, Me.TextBox213, Me.TextBox215, Me.TextBox235, Me.TextBox233, Me.TextBox221, Me.TextBox225, Me.TextBox227, Me.TextBox229, Me.TextBox232, Me.TextBox249, Me.TextBox247, Me.TextBox237, Me.TextBox241, Me.TextBox243, Me.TextBox245, Me.TextBox246, Me.TextBox251, Me.TextBox253, Me.TextBox255})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.04051835834980011R))
        Me.Table2.Name = "Table2"
        TableGroup71.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup71.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(TableGroup71)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.663745880126953R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
    End Sub
End Class
End Namespace
