Namespace Relatorios.Alunos
''' <summary>
''' Lays out a school-exit authorization block as a Telerik subreport: a navy title bar, a row of
''' five option check boxes, and a lunch-time box with a weekday grid, stacked by top docking inside
''' one 2.5 cm detail section. Every binding reads a Formula, which SetFormula supplies;
''' ObjectDataSource1 only names its type. Each check box shows the preenchido or vazio image
''' according to its Boolean field, and each Suprime_ flag hides its option.
''' </summary>
Public Class SubAutorizacaoSaidaDaEscola
    Inherits Telerik.Reporting.Report
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Panel2 to Panel6 sit side by side in Panel8, at 0, 2.7, 6.6, 9.4 and 13.08 cm, for Livre,
    ''' UltimoTempo, Furos, Intervalos and Acompanhado.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Rebinds to lDias, with one detail row per Dias item. The body cells are hidden text boxes;
    ''' the X marks sit in the header panels Panel9 to Panel15, whose columns run from Segunda to
    ''' Sabado.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    Friend WithEvents Panel13 As Telerik.Reporting.Panel
    Friend WithEvents Panel14 As Telerik.Reporting.Panel
    Friend WithEvents Panel15 As Telerik.Reporting.Panel

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox3 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox5 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox15 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox7 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox9 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox11 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox13 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox16 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox17 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox18 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox19 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim CheckBox6 As Telerik.Reporting.CheckBox
        Dim CheckBox5 As Telerik.Reporting.CheckBox
        Dim Panel11 As Telerik.Reporting.Panel
        Dim CheckBox7 As Telerik.Reporting.CheckBox
        Dim TextBox76 As Telerik.Reporting.TextBox
        Dim CheckBox10 As Telerik.Reporting.CheckBox
        Dim CheckBox9 As Telerik.Reporting.CheckBox
        Dim detail As Telerik.Reporting.DetailSection
        Dim CheckBox8 As Telerik.Reporting.CheckBox
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CheckBox6 = New Telerik.Reporting.CheckBox()
        CheckBox5 = New Telerik.Reporting.CheckBox()
        Panel11 = New Telerik.Reporting.Panel()
        CheckBox7 = New Telerik.Reporting.CheckBox()
        TextBox76 = New Telerik.Reporting.TextBox()
        CheckBox10 = New Telerik.Reporting.CheckBox()
        CheckBox9 = New Telerik.Reporting.CheckBox()
        detail = New Telerik.Reporting.DetailSection()
        CheckBox8 = New Telerik.Reporting.CheckBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.lDias"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.955903172492981R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4311461448669434R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4708330631256104R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3209019899368286R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4090967178344727R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.735418438911438R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.26458337903022766R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox4)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox6)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox14)
        tableGroup.Name = "tableGroup1"
        tableGroup.ReportItem = Me.Panel9
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.Panel10
        tableGroup3.Name = "group"
        tableGroup3.ReportItem = Me.Panel12
        tableGroup4.Name = "group3"
        tableGroup4.ReportItem = Me.Panel13
        tableGroup5.Name = "group2"
        tableGroup5.ReportItem = Me.Panel14
        tableGroup6.Name = "group1"
        tableGroup6.ReportItem = Me.Panel15
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup4)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup6)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox6, Me.TextBox8, Me.TextBox10, Me.TextBox12, Me.TextBox14, Me.Panel9, Me.Panel10, Me.Panel12, Me.Panel13, Me.Panel14, Me.Panel15})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.218775510787964R), Telerik.Reporting.Drawing.Unit.Cm(1.4719035767996047E-08R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.323299407958984R), Telerik.Reporting.Drawing.Unit.Cm(0.8913670778274536R))
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.955903172492981R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox4.Style.Visible = False
        Me.TextBox4.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4311461448669434R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox6.Style.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4708330631256104R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox8.Style.Visible = False
        Me.TextBox8.StyleName = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.735418677330017R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox10.Style.Visible = False
        Me.TextBox10.StyleName = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4090968370437622R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox12.Style.Visible = False
        Me.TextBox12.StyleName = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3209019899368286R), Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R))
        Me.TextBox14.Style.Visible = False
        Me.TextBox14.StyleName = ""
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox1, TextBox3})
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9559032917022705R), Telerik.Reporting.Drawing.Unit.Cm(0.6267837285995483R))
        Me.Panel9.StyleName = ""
        '
        'TextBox1
        '
        TextBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Segunda = True, ""X"", """")"))
        TextBox1.CanGrow = False
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5436315536499023R), Telerik.Reporting.Drawing.Unit.Cm(0.14688298106193542R))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        TextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox1.Value = ""
        '
        'TextBox3
        '
        TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5339322090148926R), Telerik.Reporting.Drawing.Unit.Cm(0.21678370237350464R))
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.009499192237854R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox3.Style.Color = System.Drawing.Color.Navy
        TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox3.Value = "Segunda"
        '
        'Panel10
        '
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox5, TextBox15})
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4311461448669434R), Telerik.Reporting.Drawing.Unit.Cm(0.5939655900001526R))
        Me.Panel10.StyleName = ""
        '
        'TextBox5
        '
        TextBox5.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Terca = True, ""X"", """")"))
        TextBox5.CanGrow = False
        TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        TextBox5.Name = "TextBox5"
        TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox5.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox5.Value = ""
        '
        'TextBox15
        '
        TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2619919776916504R), Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R))
        TextBox15.Name = "TextBox15"
        TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.777807891368866R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox15.Style.Color = System.Drawing.Color.Navy
        TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox15.Value = "Terça"
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox7, TextBox9})
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4708331823349R), Telerik.Reporting.Drawing.Unit.Cm(0.5939655900001526R))
        Me.Panel12.StyleName = ""
        '
        'TextBox7
        '
        TextBox7.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Quarta = True, ""X"", """")"))
        TextBox7.CanGrow = False
        TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0607330799102783R), Telerik.Reporting.Drawing.Unit.Cm(0.14688298106193542R))
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox7.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox7.Value = ""
        '
        'TextBox9
        '
        TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.14688271284103394R), Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R))
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8787578344345093R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox9.Style.Color = System.Drawing.Color.Navy
        TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox9.Value = "Quarta"
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox11, TextBox13})
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3209017515182495R), Telerik.Reporting.Drawing.Unit.Cm(0.5939655900001526R))
        Me.Panel13.StyleName = ""
        '
        'TextBox11
        '
        TextBox11.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Quinta = True, ""X"", """")"))
        TextBox11.CanGrow = False
        TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8955181241035461R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        TextBox11.Name = "TextBox11"
        TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox11.Value = ""
        '
        'TextBox13
        '
        TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.11522013694047928R), Telerik.Reporting.Drawing.Unit.Cm(0.21678370237350464R))
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7800979018211365R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox13.Style.Color = System.Drawing.Color.Navy
        TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox13.Value = "Quinta"
        '
        'Panel14
        '
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox16, TextBox17})
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4090964794158936R), Telerik.Reporting.Drawing.Unit.Cm(0.5939655900001526R))
        Me.Panel14.StyleName = ""
        '
        'TextBox16
        '
        TextBox16.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Sexta = True, ""X"", """")"))
        TextBox16.CanGrow = False
        TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9554455280303955R), Telerik.Reporting.Drawing.Unit.Cm(0.14688298106193542R))
        TextBox16.Name = "TextBox16"
        TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox16.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox16.Value = ""
        '
        'TextBox17
        '
        TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19514742493629456R), Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R))
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600980401039124R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox17.Style.Color = System.Drawing.Color.Navy
        TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox17.Value = "Sexta"
        '
        'Panel15
        '
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox18, TextBox19})
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7354182004928589R), Telerik.Reporting.Drawing.Unit.Cm(0.5939655900001526R))
        Me.Panel15.StyleName = ""
        '
        'TextBox18
        '
        TextBox18.Bindings.Add(New Telerik.Reporting.Binding("Value", "=IIF(Fields.Sabado = True, ""X"", """")"))
        TextBox18.CanGrow = False
        TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1240603923797607R), Telerik.Reporting.Drawing.Unit.Cm(0.14437076449394226R))
        TextBox18.Name = "TextBox18"
        TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.4099999964237213R))
        TextBox18.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox18.Value = ""
        '
        'TextBox19
        '
        TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.22386445105075836R), Telerik.Reporting.Drawing.Unit.Cm(0.19979965686798096R))
        TextBox19.Name = "TextBox19"
        TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999958038330078R), Telerik.Reporting.Drawing.Unit.Cm(0.26770758628845215R))
        TextBox19.Style.Color = System.Drawing.Color.Navy
        TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox19.Value = "Sábado"
        '
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox76})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel2
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Livre", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule14.Style.Visible = False
        Me.Panel2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox5})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel3
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_UltimoTempo", Telerik.Reporting.FilterOperator.Equal, "TRue"))
        formattingRule13.Style.Visible = False
        Me.Panel3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox6})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel4
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Furos", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule16.Style.Visible = False
        Me.Panel4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.Panel4.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox9})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel5
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Intervalos", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule15.Style.Visible = False
        Me.Panel5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox8})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.678234577178955R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel6
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Acompanhado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule17.Style.Visible = False
        Me.Panel6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox10})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.078234672546387R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.821765899658203R), Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R))
        '
        'Panel1
        '
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_HoraAlmoco", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule18.Style.Visible = False
        Me.Panel1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel11})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubAutorizacaoSaidaDaEscola.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'CheckBox6
        '
        CheckBox6.CanGrow = False
        CheckBox6.CanShrink = False
        CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox6.CheckedImage = My.Resources.preenchido
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_UltimoTempo", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule1.Style.Visible = False
        CheckBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        CheckBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19990038871765137R))
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8057291507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox6.Style.Color = System.Drawing.Color.Gray
        CheckBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox6.Text = "Ao último tempo"
        CheckBox6.UncheckedImage = My.Resources.vazio
        CheckBox6.Value = "= Fields.UltimoTempo"
        '
        'CheckBox5
        '
        CheckBox5.CanGrow = False
        CheckBox5.CanShrink = False
        CheckBox5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox5.CheckedImage = My.Resources.preenchido
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Livre", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule2.Style.Visible = False
        CheckBox5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        CheckBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.28142479062080383R), Telerik.Reporting.Drawing.Unit.Cm(0.20000030100345612R))
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox5.Style.Color = System.Drawing.Color.Gray
        CheckBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox5.Text = "Livre"
        CheckBox5.UncheckedImage = My.Resources.vazio
        CheckBox5.Value = "= Fields.Livre"
        '
        'Panel11
        '
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_HoraAlmoco", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule19.Style.Visible = False
        Panel11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {CheckBox7, Me.Table1})
        Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.28142479062080383R), Telerik.Reporting.Drawing.Unit.Cm(0.2000001072883606R))
        Panel11.Name = "Panel11"
        Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.618576049804688R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Panel11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Panel11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'CheckBox7
        '
        CheckBox7.CanGrow = False
        CheckBox7.CanShrink = False
        CheckBox7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox7.CheckedImage = My.Resources.preenchido
        CheckBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.25701433420181274R), Telerik.Reporting.Drawing.Unit.Cm(0.16706989705562592R))
        CheckBox7.Name = "CheckBox7"
        CheckBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9615609645843506R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox7.Style.Color = System.Drawing.Color.Gray
        CheckBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox7.Text = "À hora de almoço:"
        CheckBox7.UncheckedImage = My.Resources.vazio
        CheckBox7.Value = "= Fields.HoraAlmoco"
        '
        'TextBox76
        '
        TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        TextBox76.Name = "TextBox76"
        TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.078031539916992R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        TextBox76.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox76.Style.Color = System.Drawing.Color.White
        TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox76.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox76.Value = "AUTORIZAÇÃO SAÍDA DA ESCOLA"
        '
        'CheckBox10
        '
        CheckBox10.CanGrow = False
        CheckBox10.CanShrink = False
        CheckBox10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox10.CheckedImage = My.Resources.preenchido
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Acompanhado", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule3.Style.Visible = False
        CheckBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        CheckBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.20000050961971283R))
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0183751583099365R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox10.Style.Color = System.Drawing.Color.Gray
        CheckBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox10.Text = "Acompanhado"
        CheckBox10.UncheckedImage = My.Resources.vazio
        CheckBox10.Value = "= Fields.Acompanhado"
        '
        'CheckBox9
        '
        CheckBox9.CanGrow = False
        CheckBox9.CanShrink = False
        CheckBox9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox9.CheckedImage = My.Resources.preenchido
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Furos", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule4.Style.Visible = False
        CheckBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        CheckBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R), Telerik.Reporting.Drawing.Unit.Cm(0.19990038871765137R))
        CheckBox9.Name = "CheckBox9"
        CheckBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox9.Style.Color = System.Drawing.Color.Gray
        CheckBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox9.Text = "Furos"
        CheckBox9.UncheckedImage = My.Resources.vazio
        CheckBox9.Value = "= Fields.Furos"
        '
        'detail
        '
        detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7, Me.Panel8, Me.Panel1})
        detail.Name = "detail"
        '
        'CheckBox8
        '
        CheckBox8.CanGrow = False
        CheckBox8.CanShrink = False
        CheckBox8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        CheckBox8.CheckedImage = My.Resources.preenchido
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.Suprime_Intervalos", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule5.Style.Visible = False
        CheckBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        CheckBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031207718420773745R), Telerik.Reporting.Drawing.Unit.Cm(0.19990038871765137R))
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.760723829269409R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        CheckBox8.Style.Color = System.Drawing.Color.Gray
        CheckBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        CheckBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        CheckBox8.Text = "Intervalos"
        CheckBox8.UncheckedImage = My.Resources.vazio
        CheckBox8.Value = "= Fields.Intervalos"
        '
        'SubAutorizacaoSaidaDaEscola
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detail})
        Me.Name = "AutorizacaoSaidaDaEscola"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Replaces ObjectDataSource1 with this one instance.
    ''' </summary>
    Public Sub SetFormula(ByVal data As Formula)
        ' Every Fields expression then reads this instance, so call this before the report
        ' renders.
        Me.DataSource = data
    End Sub

    ''' <summary>
    ''' Property names must match the Fields expressions in InitializeComponent. Renaming one breaks
    ''' its binding.
    ''' </summary>
    Public Class Formula
        Public Property Livre As Boolean
        Public Property UltimoTempo As Boolean
        Public Property HoraAlmoco As Boolean
        Public Property Furos As Boolean
        Public Property Intervalos As Boolean
        Public Property Acompanhado As Boolean
        ''' <summary>
        ''' When a Suprime_ flag is True, conditional formatting hides that option's panel and its
        ''' check box.
        ''' </summary>
        Public Property Suprime_Livre As Boolean
        Public Property Suprime_UltimoTempo As Boolean
        Public Property Suprime_HoraAlmoco As Boolean
        Public Property Suprime_Furos As Boolean
        Public Property Suprime_Acompanhado As Boolean
        Public Property Suprime_Intervalos As Boolean
        ''' <summary>
        ''' lDias feeds Table1, which marks X for each True weekday. The table sits inside the
        ''' lunch-time panel, so Suprime_HoraAlmoco hides it too.
        ''' </summary>
        Public Property lDias As List(Of Dias)

        ''' <summary>
        ''' Names must match the Fields.Segunda to Fields.Sabado bindings in Table1.
        ''' </summary>
        Public Class Dias
            ''' <summary>
            ''' Each flag prints "X" in its Table1 cell only when it is True; False gives an empty
            ''' string.
            ''' </summary>
            Public Property Segunda As Boolean
            Public Property Terca As Boolean
            Public Property Quarta As Boolean
            Public Property Quinta As Boolean
            Public Property Sexta As Boolean
            Public Property Sabado As Boolean
        End Class


    End Class

End Class
End Namespace
