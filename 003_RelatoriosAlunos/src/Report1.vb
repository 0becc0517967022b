Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
''' <summary>
''' Builds a Telerik report that lists students beside a grid whose columns are made at run time.
''' InitializeComponent lays out a group header, printed on every page, holding Panel1. Panel1 has
''' Table4 across the top bound to dados, and below it Table2 (numero, nome) and Table3 (nota) bound
''' to alunos, with PanelContent and Table1 bound to dados between them. The detail, page header,
''' page footer and inner group sections are hidden, so that group header carries the visible
''' content. SetToReport must run after the constructor: it rebuilds Table4's columns from the
''' Colunas list, one heading per grupo over its columns, and then makes that list the report's data
''' source.
''' </summary>
Public Class Report1
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent builds the designer layout, including the three designer columns of
    ''' Table4 that SetToReport later removes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.PanelContent = New Telerik.Reporting.Panel()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.SkyBlue
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.StyleName = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.097549915313721R), Telerik.Reporting.Drawing.Unit.Cm(0.53642278909683228R))
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.SkyBlue
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.StyleName = ""
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7895245552062988R), Telerik.Reporting.Drawing.Unit.Cm(0.53642278909683228R))
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.SkyBlue
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.StyleName = ""
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5091760158538818R), Telerik.Reporting.Drawing.Unit.Cm(0.53642278909683228R))
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1454765796661377R), Telerik.Reporting.Drawing.Unit.Cm(0.48159226775169373R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nº"
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9167957305908203R), Telerik.Reporting.Drawing.Unit.Cm(0.48159226775169373R))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Nome"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5089740753173828R), Telerik.Reporting.Drawing.Unit.Cm(0.62608081102371216R))
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Nota"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229168951511383R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229161500930786R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Red
        Me.groupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.groupHeaderSection.Style.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.138810396194458R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = True
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.364314556121826R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PrintOnEveryPage = True
        Me.groupHeaderSection1.Style.Visible = True
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4, Me.Table2, Me.Table3, Me.PanelContent})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(2.3642144203186035R))
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.dados"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.097549915313721R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.789525032043457R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5091753005981445R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5610679388046265R)))
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox7)
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox19)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox15)
        tableGroup3.Name = "group7"
        tableGroup2.ChildGroups.Add(tableGroup3)
        tableGroup2.Name = "group6"
        tableGroup2.ReportItem = Me.TextBox18
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.Name = "group5"
        tableGroup1.ReportItem = Me.TextBox12
        tableGroup6.Name = "group"
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "group1"
        tableGroup5.ReportItem = Me.TextBox14
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.Name = "tableGroup"
        tableGroup4.ReportItem = Me.TextBox17
        tableGroup9.Name = "group10"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "group9"
        tableGroup8.ReportItem = Me.TextBox21
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.Name = "group8"
        tableGroup7.ReportItem = Me.TextBox20
        Me.Table4.ColumnGroups.Add(tableGroup1)
        Me.Table4.ColumnGroups.Add(tableGroup4)
        Me.Table4.ColumnGroups.Add(tableGroup7)
        Me.Table4.ColumnHeadersPrintOnEveryPage = True
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox12, Me.TextBox18, Me.TextBox17, Me.TextBox14, Me.TextBox20, Me.TextBox21, Me.TextBox19, Me.TextBox15})
        Me.Table4.KeepTogether = False
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table4.Name = "Table4"
        tableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup10.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(tableGroup10)
        Me.Table4.RowHeadersPrintOnEveryPage = True
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.396248817443848R), Telerik.Reporting.Drawing.Unit.Cm(1.0974907875061035R))
        Me.Table4.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.Table4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Table4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Table4.StyleName = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.7895245552062988R), Telerik.Reporting.Drawing.Unit.Cm(0.56106799840927124R))
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.alunos"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1454765796661377R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.9167959690093994R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.78493112325668335R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox4)
        tableGroup11.Name = "tableGroup3"
        tableGroup11.ReportItem = Me.TextBox1
        tableGroup12.Name = "tableGroup4"
        tableGroup12.ReportItem = Me.TextBox3
        Me.Table2.ColumnGroups.Add(tableGroup11)
        Me.Table2.ColumnGroups.Add(tableGroup12)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox1, Me.TextBox3})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020011159358546138R), Telerik.Reporting.Drawing.Unit.Cm(1.0976908206939697R))
        Me.Table2.Name = "Table2"
        tableGroup13.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup13.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(tableGroup13)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0622725486755371R), Telerik.Reporting.Drawing.Unit.Cm(1.2665234804153442R))
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1454763412475586R), Telerik.Reporting.Drawing.Unit.Cm(0.78493112325668335R))
        Me.TextBox2.Value = "= Fields.numero"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9167957305908203R), Telerik.Reporting.Drawing.Unit.Cm(0.78493112325668335R))
        Me.TextBox4.Value = "= FIelds.nome"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.alunos"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5089740753173828R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.62608081102371216R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox6)
        tableGroup14.Name = "tableGroup5"
        tableGroup14.ReportItem = Me.TextBox5
        Me.Table3.ColumnGroups.Add(tableGroup14)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox5})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.890825271606445R), Telerik.Reporting.Drawing.Unit.Cm(1.1120525598526R))
        Me.Table3.Name = "Table3"
        tableGroup15.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup15.Name = "detailTableGroup2"
        Me.Table3.RowGroups.Add(tableGroup15)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5089740753173828R), Telerik.Reporting.Drawing.Unit.Cm(1.2521616220474243R))
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5089740753173828R), Telerik.Reporting.Drawing.Unit.Cm(0.62608081102371216R))
        Me.TextBox6.Value = "= Fields.nota"
        '
        'PanelContent
        '
        Me.PanelContent.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.PanelContent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0626726150512695R), Telerik.Reporting.Drawing.Unit.Cm(1.0976908206939697R))
        Me.PanelContent.Name = "PanelContent"
        Me.PanelContent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8279523849487305R), Telerik.Reporting.Drawing.Unit.Cm(1.2665235996246338R))
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.dados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.827852249145508R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.266423225402832R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox24)
        tableGroup16.Name = "tableGroup6"
        Me.Table1.ColumnGroups.Add(tableGroup16)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        tableGroup17.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup17.Name = "detailTableGroup3"
        Me.Table1.RowGroups.Add(tableGroup17)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.827852249145508R), Telerik.Reporting.Drawing.Unit.Cm(1.266423225402832R))
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.827852249145508R), Telerik.Reporting.Drawing.Unit.Cm(1.266423225402832R))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5791739821434021R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.Visible = False
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.134226083755493R), Telerik.Reporting.Drawing.Unit.Cm(1.5246118307113647R))
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.134226083755493R), Telerik.Reporting.Drawing.Unit.Cm(1.5246118307113647R))
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.134226083755493R), Telerik.Reporting.Drawing.Unit.Cm(1.5246118307113647R))
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0975494384765625R), Telerik.Reporting.Drawing.Unit.Cm(0.56106799840927124R))
        Me.TextBox19.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5091753005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.5610679388046265R))
        Me.TextBox15.Value = ""
        '
        'group4
        '
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group4"
        '
        'group
        '
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.groupHeaderSection1
        group2.Name = "group"
        '
        'Report1
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(15.399999618530273R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Table3 As Telerik.Reporting.Table
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' SetToReport rebuilds its column groups and body columns, so the designer columns only last
    ''' until that call.
    ''' </summary>
    Friend WithEvents Table4 As Telerik.Reporting.Table
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' It spans 6.06 cm to 13.89 cm, which is where Table3 starts, so Table1 fills the gap between
    ''' the Table2 and Table3 columns.
    ''' </summary>
    Friend WithEvents PanelContent As Telerik.Reporting.Panel
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    Public Sub SetToReport(source As IEnumerable(Of Colunas), dados As IEnumerable(Of Formula))
        ' The designer's three columns are removed first, so the body column count equals the
        ' number of generated leaf groups.
        Me.Table4.ColumnGroups.Clear()
        Me.Table4.Body.Columns.Clear()
        Dim i = 0
        ' c is the next free body column. After the loops it equals the number of Colunas items,
        ' for example 3 for three columns however they are grouped.
        Dim c = 0
        ' ToDictionary throws on a null key, so every column needs a non-null grupo. Each distinct
        ' grupo becomes one heading spanning its columns.
        Dim dictionary As Dictionary(Of String, List(Of Colunas)) = source.GroupBy(Function(x) x.grupo).ToDictionary(Function(x) x.Key, Function(z) z.ToList())
        For Each item In dictionary
            Dim tgr As New Telerik.Reporting.TextBox()
            ' A new Guid keeps each generated name distinct from the designer names and from the
            ' other generated names.
            tgr.Name = "textBox" & Guid.NewGuid.ToString
            tgr.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1), Unit.Inch(1))
            tgr.StyleName = "Normal.TableHeader"
            tgr.Value = item.Key
            tgr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            tgr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            tgr.Style.BackgroundColor = System.Drawing.Color.AliceBlue
            ' g is the top column group. It gets one child per column of this grupo, so its
            ' heading spans that many leaf columns.
            Dim g As New TableGroup()
            g.Name = "tableGroup" & Guid.NewGuid.ToString
            g.ReportItem = tgr
            Me.Table4.Items.AddRange(New ReportItemBase() {tgr})

            ' Each column of this grupo becomes one leaf, so a grupo with three columns puts one
            ' heading over three leaves.
            For Each coluna In item.Value
                Dim g1 As New TableGroup
                Me.Table4.Body.Columns.Add(New TableBodyColumn(Unit.Inch(1)))
                Dim tb As New Telerik.Reporting.TextBox()
                tb.Style.BorderColor.Default = System.Drawing.Color.Black
                tb.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                tb.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1.1), Unit.Inch(0.1))
                ' tb is the leaf header, shown under the grupo heading.
                tb.Value = coluna.titulo
                g1.ReportItem = tb
                Dim d As New Telerik.Reporting.TextBox()
                d.Style.BorderColor.Default = System.Drawing.Color.Black
                d.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
                d.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1.1), Unit.Inch(0.1))
                ' Every generated cell reads the campo field of its column from the Table4 rows,
                ' which are the dados list of the current item.
                d.Value = "= Fields." & coluna.campo
                ' c counts across all headings, and the body has a single row. For example,
                ' headings A with 2 columns and B with 1 put cells at columns 0, 1 and 2. This
                ' must follow the Body.Columns.Add call so that column c exists.
                Me.Table4.Body.SetCellContent(0, c, d)
                c = c + 1
                Me.Table4.Items.AddRange(New ReportItemBase() {tb})
                g.ChildGroups.Add(g1)
            Next
            ' The parent group is added only after all its children are attached.
            Me.Table4.ColumnGroups.Add(g)
        Next
        i = i + 1
        ' Each Colunas item becomes one report data item, and the tables bind to its alunos and
        ' dados lists.
        Me.DataSource = source
    End Sub
    ''' <summary>
    ''' These are the rows of the dados lists read by Table4 and Table1. Each generated cell is "=
    ''' Fields." plus campo, so a campo value has to match a property here, such as texto or numero.
    ''' </summary>
    Public Class Formula
        Public Property texto As String
        Public Property nome As String
        Public Property numero As Integer
    End Class

    ''' <summary>
    ''' These are the rows of the alunos lists: Table2 shows numero and nome, and Table3 shows nota.
    ''' </summary>
    Public Class Alunos
        Public Property numero As Integer
        Public Property nome As String
        Public Property nota As String
    End Class

    Public Class Empl
        Public Property Title As String
        Public Property EmployeeID As Integer
    End Class

    ''' <summary>
    ''' One instance describes one dynamic column, with titulo as the leaf header, grupo as the
    ''' heading and campo as the field. It is also one data item whose lists fill the tables.
    ''' </summary>
    Public Class Colunas
        ''' <summary>
        ''' Both lists start empty, not Nothing, so the tables get a list even when nothing is
        ''' added.
        ''' </summary>
        Public Sub New()
            dados = New List(Of Formula)
            alunos = New List(Of Alunos)
        End Sub
        Public Property titulo As String
        Public Property grupo As String
        Public Property campo As String
        Public Property dados As List(Of Formula)
        Public Property alunos As List(Of Alunos)
    End Class
End Class
End Namespace
