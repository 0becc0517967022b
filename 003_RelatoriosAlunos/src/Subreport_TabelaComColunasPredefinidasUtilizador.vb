#Region " Imports "

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos.Utils
Imports Relatorios.EB205_PlanoTurma
Imports System.Drawing.Printing

#End Region ' Imports

Namespace Relatorios.Alunos
''' <summary>
''' Builds a Telerik report that prints a title and a student table whose fixed Nº and Nome columns
''' are followed by one column per caller-supplied title. The constructor sets the orientation,
''' which fixes the width that SetSource later divides among the added columns, and fills the page
''' footer. SetSource appends those columns through BuildSubHeadersERows and only then assigns a
''' Dados object as the data source. TextBox1 reads its Titulo, Table1 binds to its Linhas, and each
''' added cell fetches its value by position through GetItemCampo.
''' </summary>
Public Class Subreport_TabelaComColunasPredefinidasUtilizador
    Inherits Telerik.Reporting.Report

#Region " Constantes "

    Const altura As Double = 0.6
    Const larguraSingleTxtBox As Double = 2.6
    Const larguraBorder As Double = 0.1D

#End Region ' Constantes

#Region " Variaveis "

    ''' <summary>
    ''' The default of 19 is always replaced in the constructor, through SetReportOrientation,
    ''' before any columns are built.
    ''' </summary>
    Dim espacoDisponivel As Double = 19
    Dim landscape As Boolean = True

    Friend WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection

#End Region ' Variaveis

#Region " Propriedades "

#End Region ' Propriedades

#Region " Métodos "

    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1795107126235962R), Telerik.Reporting.Drawing.Unit.Cm(0.60583329200744629R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.TextWrap = True
        Me.TextBox36.Value = "Nº"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8099970817565918R), Telerik.Reporting.Drawing.Unit.Cm(0.60583329200744629R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.[Default] = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.TextWrap = True
        Me.TextBox38.Value = "Nome"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.KeepTogether = True
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection.KeepTogether = True
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0059335231781006R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupFooterSection1.KeepTogether = True
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.After
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.Linhas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1795108318328857R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.8099970817565918R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox4)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox36
        tableGroup1.Name = "tableGroup3"
        tableGroup1.ReportItem = Me.TextBox38
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox36, Me.TextBox38})
        Me.Table1.KeepTogether = True
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Table1.Name = "Table1"
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup2.Name = "detailTableGroup1"
        Me.Table1.RowGroups.Add(tableGroup2)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.989507675170898R), Telerik.Reporting.Drawing.Unit.Cm(1.005833387374878R))
        Me.Table1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1795119047164917R), Telerik.Reporting.Drawing.Unit.Cm(0.39999994635581971R))
        Me.TextBox2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox2.Value = "= Fields.Numero"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8100004196166992R), Telerik.Reporting.Drawing.Unit.Cm(0.39999994635581971R))
        Me.TextBox4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox4.Value = "= Fields.Nome"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.74000000953674316R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Titulo"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8294830918312073R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'group
        '
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        '
        'group1
        '
        group1.GroupFooter = Me.groupFooterSection1
        group1.Name = "group1"
        '
        'Subreport_TabelaComColunasPredefinidasUtilizador
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupFooterSection1, Me.ReportHeaderSection1, Me.PageHeaderSection1, Me.PageFooterSection1})
        Me.Name = "Subreport_TabelaComColunasPredefinidasUtilizador"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' InitializeComponent must run first: SetReportOrientation overwrites the designer's portrait
    ''' setting and 19 cm width, and the footer section has to exist before setFooterPlanoTurma
    ''' fills it from dados.
    ''' </summary>
    Public Sub New(ByVal landscape As Boolean, ByVal dados As EB205_PlanoTurma.Construtor)

        ' Chamada necessária para o Windows Form Designer.
        InitializeComponent()

        Me.landscape = landscape

        SetReportOrientation(landscape)
        Utils.setFooterPlanoTurma(Me.PageFooterSection1, dados)

    End Sub

    Private Sub SetReportOrientation(ByVal landscape As Boolean)
        Me.PageSettings.Landscape = landscape

        ' Width shared equally by the user-defined columns.
        Me.espacoDisponivel = If(landscape, 21.71, 13.1)

        ' In landscape, 27.7 minus the 5.99 cm taken by the Nº and Nome columns gives the 21.71 cm
        ' left for the added columns.
        Me.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)

    End Sub

    Public Sub SetSource(ByVal dados As Dados)

        ' Turned off so a long student list can split across pages instead of being held together.
        Me.groupFooterSection1.KeepTogether = False
        Me.Table1.KeepTogether = False

        ' Columns must exist before the data is bound. Each call appends another full set, so call
        ' this once per instance.
        BuildSubHeadersERows(dados.GrupoColunas)
        ' TextBox1 binds to Titulo and Table1 binds to Linhas through ReportItem.DataObject, so
        ' both read this Dados object.
        Me.DataSource = dados

    End Sub

    ''' <summary>
    ''' For each title, adds a column group holding the title cell, a child group holding a plain
    ''' silver cell, an equal-width body column and a detail cell. Every title cell gets the same
    ''' height, taken from the longest title.
    ''' </summary>
    Private Sub BuildSubHeadersERows(ByVal source As List(Of String))

        ' Body columns 0 and 1 hold Nº and Nome, so user columns start at 2. The index minus 2 is
        ' the position in each row's Campos.
        Dim indexColuna As Integer = 2

        ' Null titles become "" so the Length read below cannot fail. This changes the caller's
        ' list.
        For i As Integer = 0 To source.Count - 1
            If source.Item(i) Is Nothing Then
                source.Item(i) = ""
            End If
        Next

        Dim numberOfColumns As Double = source.Count
        ' Worked example: portrait, 4 titles, longest 45 characters. 13.1 / 4 = 3.275 cm per
        ' column, 3.275 / 0.145 ≈ 22.6 characters per line, 45 / 22.6 ≈ 1.99 lines, so the header
        ' is 1.99 × 0.61 ≈ 1.21 cm tall. Under one line it stays at 0.61 cm.
        Dim colunasLarguraCm As Double = Me.espacoDisponivel / numberOfColumns
        Dim colunasLarguraChar As Double = colunasLarguraCm / 0.145
        ' An empty GrupoColunas makes Max throw here, and a null list fails at the loop above, so
        ' SetSource needs at least one column title.
        Dim maximumWidth As Integer = (From t In source Select t.Length).Max
        Dim maximumNumColunas As Double = maximumWidth / colunasLarguraChar
        ' The estimated line count is not rounded up, so 1.5 lines gives 0.915 cm rather than the
        ' height of two full lines.
        Dim subHeaderAltura As Double = If(maximumNumColunas < 1, 0.61, maximumNumColunas * 0.61)

        For Each item As String In source

            Dim hGroup As New TextBox
            ' Guid names keep added items from clashing with each other or with designer names.
            hGroup.Name = "textBox" & Guid.NewGuid.ToString
            hGroup.Style.TextAlign = HorizontalAlign.Center
            hGroup.Style.VerticalAlign = VerticalAlign.Middle
            hGroup.Style.BackgroundColor = Color.Silver
            hGroup.Style.BorderStyle.Left = BorderType.Solid
            hGroup.Style.BorderColor.Left = Color.White
            hGroup.Style.Color = Color.Black
            hGroup.StyleName = "Normal.TableHeader"
            hGroup.Style.Font.Size = New Unit(8, UnitType.Point)
            ' The column width comes from the TableBodyColumn added below, so only the height
            ' computed above matters here.
            hGroup.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1), Unit.Cm(subHeaderAltura))

            hGroup.Value = item

            Dim GroupTitulo As New Telerik.Reporting.TableGroup()
            GroupTitulo.Name = "tableGroup" & Guid.NewGuid.ToString
            GroupTitulo.ReportItem = hGroup

            ' The child group puts its silver header cell beneath the title cell, giving each
            ' added column a header two cells deep.
            Dim colGroup As New TableGroup

            Dim detailRowsGroup As New TextBox
            detailRowsGroup.Style.BorderStyle.Left = BorderType.Solid
            detailRowsGroup.Style.BorderStyle.Top = BorderType.Solid
            detailRowsGroup.Style.BorderColor.Left = Color.Silver
            detailRowsGroup.Style.BorderColor.Top = Color.Silver
            detailRowsGroup.Style.VerticalAlign = VerticalAlign.Top
            detailRowsGroup.Style.Padding.Top = New Unit(2, UnitType.Point)
            detailRowsGroup.Style.Padding.Bottom = New Unit(2, UnitType.Point)
            detailRowsGroup.Style.Font.Size = New Unit(7, UnitType.Point)
            detailRowsGroup.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(colunasLarguraCm), Unit.Cm(0.40000006556510925))

            ' The expression calls GetItemCampo by name for every row, so renaming that function
            ' breaks every added column.
            detailRowsGroup.Value = "= GetItemCampo(Fields.Campos, " & CStr(indexColuna - 2) & ")"

            Dim header As New TextBox
            header.Style.BackgroundColor = Color.Silver

            Table1.Body.Columns.Add(New TableBodyColumn(Unit.Cm(colunasLarguraCm)))
            ' Row 0 is the table's only body row. indexColuna matches the column just appended
            ' because the two designer columns come first and each pass adds exactly one.
            Table1.Body.SetCellContent(0, indexColuna, detailRowsGroup)

            colGroup.ReportItem = header
            ' Both new cells are added to Table1.Items, the same way the designer adds the items
            ' for the fixed columns.
            Table1.Items.AddRange({detailRowsGroup, header})
            GroupTitulo.ChildGroups.Add(colGroup)

            Table1.ColumnGroups.Add(GroupTitulo)

            indexColuna += 1

        Next

    End Sub

    ''' <summary>
    ''' Returns an empty string when the list is null or empty or the index is past its end. A row
    ''' with fewer Campos than titles prints blank cells.
    ''' </summary>
    Public Shared Function GetItemCampo(ByVal values As List(Of String),
                    ByVal index As Integer) As String

        If values Is Nothing OrElse Not values.Any Then Return String.Empty
        If values.Count < index + 1 Then Return String.Empty

        ' Only indexes from 0 upward reach this line, because the generated expressions start at 0
        ' and count upward.
        Return values(index)

    End Function

#End Region ' Métodos

#Region " Classes Internas "

    ''' <summary>
    ''' Holds the object that SetSource binds as the report's data source.
    ''' </summary>
    Public Class Dados

        Property Titulo As String

        ''' <summary>
        ''' SetSource needs at least one title here. Null entries are turned into empty strings in
        ''' place while the columns are built.
        ''' </summary>
        Property GrupoColunas As List(Of String)

        ''' <summary>
        ''' Each item becomes one table row.
        ''' </summary>
        Property Linhas As List(Of Linhas)

        Public Sub New()
        End Sub

        Public Sub New(ByVal titulo As String,
                       ByVal grupoColunas As List(Of String),
                       ByVal linhas As List(Of Linhas))

            Me.Titulo = titulo
            Me.GrupoColunas = grupoColunas
            Me.Linhas = linhas

        End Sub

    End Class

    ''' <summary>
    ''' Campos match GrupoColunas by position.
    ''' </summary>
    Public Class Linhas

        ''' <summary>
        ''' Bound to TextBox2 through Fields.Numero.
        ''' </summary>
        Property Numero As Integer

        ''' <summary>
        ''' Bound to TextBox4 through Fields.Nome.
        ''' </summary>
        Property Nome As String

        ''' <summary>
        ''' Starts as an empty list, but the three-argument constructor can set it to Nothing.
        ''' GetItemCampo returns an empty string for both cases.
        ''' </summary>
        Property Campos As New List(Of String)

        Public Sub New()

        End Sub

        Public Sub New(ByVal numero As Integer,
                       ByVal nome As String,
                       ByVal campos As List(Of String))

            Me.Numero = numero
            Me.Nome = nome
            Me.Campos = campos

        End Sub

    End Class

#End Region ' Classes Internas

End Class
End Namespace
