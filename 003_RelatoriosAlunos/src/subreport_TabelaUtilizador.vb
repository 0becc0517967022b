' Builds a Telerik subreport whose table columns are generated at run time from a list of column
' titles, and whose rows come from bound data. The constructor sets the page orientation, which
' fixes the usable width that later gets split evenly across columns. SetSource must then be
' called. It binds the data and builds the table either with or without a header band. Each body
' cell pulls its text through the shared GetItemCampo expression function, using the cell's column
' position.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports EB205_PlanoTurma
Imports System.Drawing

Namespace Relatorios.Alunos
Public Class Subreport_TabelaUtilizador

    ''' <summary>
    ''' Usable width in centimetres; SetReportOrientation replaces it with 27.7 or 19, and both
    ''' table builders divide it by the column count.
    ''' </summary>
    Private espacoDisponivel As Double = 19
    Private landscape As Boolean = True

    Public Sub New(ByVal landscape As Boolean, ByVal dados As EB205_PlanoTurma.Construtor)
        ' This call is required by the designer.
        InitializeComponent()

        Me.landscape = landscape
        ' Must run before SetSource, because the table builders read espacoDisponivel to size the
        ' columns.
        SetReportOrientation(landscape)
        Utils.setFooterPlanoTurma(PageFooterSection1, dados)
    End Sub

#Region "Overrides"

    Private Sub SetReportOrientation(ByVal landscape As Boolean)
        Me.PageSettings.Landscape = landscape
        ' The report width and the usable table width are kept equal, so the generated columns
        ' exactly fill the page.
        espacoDisponivel = If(landscape, 27.7, 19)
        Me.Width = New Unit(If(landscape, 27.7, 19), UnitType.Cm)
    End Sub

    ''' <summary>
    ''' Cria fonte de dados da tabela de forma dinâmica
    ''' </summary>
    ''' <param name="dados">Dados corrente para apresentação em tabela</param>
    Public Sub SetSource(dados As Dados)
        ' The table binds to ReportItem.DataObject.Linhas, so the report DataSource must be this
        ' same object before the table is built.
        Me.DataSource = dados
        BuildTable(dados)
    End Sub

    ''' <summary>
    ''' Each entry in GrupoColunas produces one column, and its text is the header caption. Each
    ''' entry in Linhas becomes one body row.
    ''' </summary>
    Public Class Dados
        Public Property Titulo As String
        Public Property GrupoColunas As List(Of String)
        Public Property Linhas As List(Of Subreport_TabelaUtilizador.Linhas)
        Public Property EscondeCabecalho As Boolean

        Public Sub New()

        End Sub

        Public Sub New(ByVal titulo As String, ByVal grupoColunas As List(Of String), linhas As List(Of Subreport_TabelaUtilizador.Linhas), escondeCabecalho As Boolean)
            Me.Titulo = titulo
            Me.GrupoColunas = grupoColunas
            Me.Linhas = linhas
            Me.EscondeCabecalho = escondeCabecalho
        End Sub

    End Class

    Public Class Linhas
        Public Sub New()
        End Sub

        Public Sub New(ByVal campos As List(Of String))
            Me.Campos = campos
        End Sub

        Public Property Campos As New List(Of String)
    End Class

#End Region

#Region "Métodos privados"

    ''' <summary>
    ''' Constroi tabela dinamicamente.
    '''</summary>
    ''' <param name="source">Dados da linha a ser apresentados na linha da tabela</param>
    Private Sub BuildTable(ByVal source As Subreport_TabelaUtilizador.Dados)
        Dim tabelaDados As New Table()

        ' Binds the table to the Linhas list, so the single body row template repeats once per
        ' Linhas entry.
        tabelaDados.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject.Linhas"))
        tabelaDados.Body.Rows.Add(New TableBodyRow(Unit.Cm(0.40000003576278687)))

        tabelaDados.ColumnHeadersPrintOnEveryPage = True

        tabelaDados.Name = "Table1"
        tabelaDados.KeepTogether = False

        Dim detailTableGroup1 As New Telerik.Reporting.TableGroup
        ' A grouping with no expression makes this a detail group, giving one rendered row for
        ' each data item.
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        tabelaDados.RowGroups.Add(detailTableGroup1)
        tabelaDados.Style.BorderColor.Default = Color.Silver
        tabelaDados.Style.BorderStyle.Default = BorderType.Solid


        Me.groupFooterSection1.Items.Add(tabelaDados)
        Me.groupFooterSection1.KeepTogether = False

        If source.EscondeCabecalho Then
            BuildRowsWithoutHeader(source.GrupoColunas, tabelaDados)
        Else
            BuildRowsAndHeader(source.GrupoColunas, tabelaDados)
        End If

    End Sub

    Private Sub BuildRowsWithoutHeader(ByVal source As List(Of String), ByVal tabela As Table)

        Dim index As Integer = 0
        Dim i As Integer = 0

        ' Null titles become empty strings first, so the Length projection below does not fail.
        For i = 0 To source.Count - 1
            If source(i) Is Nothing Then source(i) = ""
        Next

        ' GrupoColunas must hold at least one entry, because Max on an empty sequence throws.
        Dim total As Double = source.Count
        Dim larguraDisponivel As Double = espacoDisponivel / total
        Dim maxTexto As Integer = source.Select(Function(t) t.Length).Max()
        ' Cell height grows at 0.04 cm per character of the longest title, with a floor of 0.61
        ' cm. For example, a longest title of 20 characters gives 0.8 cm, while 10 characters
        ' gives 0.4, which is raised to 0.61.
        Dim percentPreenchimento As Double = maxTexto * 0.04

        For Each item In source
            Dim level1TableGroup As New TableGroup
            Dim level2TableGroup As New TableGroup
            Dim textbox As New Telerik.Reporting.TextBox()

            textbox.Style.BorderStyle.Left = BorderType.Solid
            textbox.Style.BorderStyle.Top = BorderType.Solid
            textbox.Style.BorderColor.Left = Color.Silver
            textbox.Style.BorderColor.Top = Color.Silver
            textbox.Style.VerticalAlign = VerticalAlign.Top
            textbox.Style.Padding.Top = New Unit(2, UnitType.Point)
            textbox.Style.Padding.Bottom = New Unit(2, UnitType.Point)
            textbox.Style.Font.Size = New Unit(7, UnitType.Point)
            textbox.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1), Unit.Cm(If(percentPreenchimento > 0.61, percentPreenchimento, 0.61)))
            ' The expression picks the field at this column's position from the current row's
            ' Campos list.
            textbox.Value = "= GetItemCampo(Fields.Campos, " & index & ")"

            tabela.Body.Columns.Add(New TableBodyColumn(Unit.Cm(larguraDisponivel)))
            tabela.Body.SetCellContent(0, index, textbox)
            tabela.Items.AddRange(New ReportItemBase() {textbox})

            level1TableGroup.ChildGroups.Add(level2TableGroup)
            ' Column groups are added without a ReportItem, so no header cells are rendered in
            ' this mode.
            tabela.ColumnGroups.Add(level1TableGroup)

            index += 1
        Next
    End Sub

    Private Sub BuildRowsAndHeader(ByVal source As List(Of String), ByVal tabela As Table)

        Dim index As Integer = 0
        Dim i As Integer = 0

        For i = 0 To source.Count - 1
            If source(i) Is Nothing Then source(i) = ""
        Next

        Dim total As Double = source.Count
        Dim larguraDisponivel As Double = (espacoDisponivel / total)
        ' This estimates how many characters fit across one column, at 0.145 cm per character.
        Dim numeroCarateres = (larguraDisponivel / 0.145)

        Dim maxTexto As Integer = source.Select(Function(t) t.Length).Max()
        Dim linhas = maxTexto / numeroCarateres

        ' In portrait with 4 columns, each column is 4.75 cm wide and holds about 32.8 characters.
        ' A 50-character longest title then gives about 1.53 lines, and the header height becomes
        ' about 0.93 cm. Anything under one line stays at 0.61 cm.
        Dim alturaCelulaHeader As Double = If(linhas < 1, 0.61, linhas * 0.61)

        For Each item In source
            Dim tableGroup1 As TableGroup

            Dim texto As New Telerik.Reporting.TextBox
            ' A GUID suffix keeps the names of generated items unique within the report.
            texto.Name = "textBox" & Guid.NewGuid.ToString
            texto.Style.TextAlign = HorizontalAlign.Center
            texto.Style.VerticalAlign = VerticalAlign.Middle
            texto.Style.BackgroundColor = Color.Silver
            texto.Style.BorderStyle.Left = BorderType.Solid
            ' On the silver background, a white left border separates adjacent header cells, while
            ' the first cell's border blends with the table border.
            texto.Style.BorderColor.Left = If(index = 0, Color.Silver, Color.White)
            texto.Style.Color = Color.Black
            texto.Style.Font.Size = New Unit(8, UnitType.Point)
            texto.StyleName = "Normal.TableHeader"
            texto.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Inch(1), Unit.Cm(alturaCelulaHeader))
            texto.Value = item

            Dim tableGroup As New TableGroup
            tableGroup.Name = "tableGroup" & Guid.NewGuid.ToString
            ' Assigning the title textbox as the group's ReportItem turns it into this column's
            ' header cell.
            tableGroup.ReportItem = texto

            tableGroup1 = New TableGroup()
            Dim textbox As New Telerik.Reporting.TextBox()
            textbox.Style.BorderStyle.Left = BorderType.Solid
            textbox.Style.BorderStyle.Top = BorderType.Solid
            textbox.Style.BorderColor.Left = Color.Silver
            textbox.Style.BorderColor.Top = Color.Silver
            textbox.Style.VerticalAlign = VerticalAlign.Top
            textbox.Style.Padding.Top = New Unit(2, UnitType.Point)
            textbox.Style.Padding.Bottom = New Unit(2, UnitType.Point)
            textbox.Style.Font.Size = New Unit(7, UnitType.Point)
            textbox.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(larguraDisponivel), Unit.Cm(0.40000003576278687))
            textbox.Value = "= GetItemCampo(Fields.Campos, " & index & ")"

            Dim backGroundColor As New Telerik.Reporting.TextBox()
            backGroundColor.Style.BackgroundColor = Color.Silver

            tabela.Body.Columns.Add(New TableBodyColumn(Unit.Cm(larguraDisponivel)))
            tabela.Body.SetCellContent(0, index, textbox)
            ' The child group carries an empty silver textbox, which adds a second, shaded header
            ' level under each title.
            tableGroup1.ReportItem = backGroundColor
            tabela.Items.AddRange(New ReportItemBase() {textbox, backGroundColor})


            tableGroup.ChildGroups.Add(tableGroup1)
            tabela.ColumnGroups.Add(tableGroup)

            index += 1
        Next
    End Sub

    Private Function GetAlturaTextBox(ByVal texto As String, ByVal numeroColunas As Double) As String
        Dim limiteCarateresPorLinha As Integer = 96
        Dim altura = 0.5

        ' With 4 columns, the limit is 24 characters per line.
        Dim limite = limiteCarateresPorLinha / numeroColunas 'calcula o limite de caracteres para a coluna corrente, já que todas têm a mesma largura

        If texto.Length <= limite Then Return altura.ToString.Replace(".", ",")

        ' For a 50-character text with a limit of 24, the loop runs for i = 1, 25 and 49, adding
        ' 0.4 three times to give about 1.7.
        For i As Double = 1 To texto.Length Step limite
            altura += 0.4
        Next
        ' The height is returned as text, with any dot turned into a comma as the decimal
        ' separator.
        Return altura.ToString.Replace(".", ",")
    End Function

    ''' <summary>
    ''' It is declared Shared so that report expressions can call it by name from each body cell.
    ''' </summary>
    Public Shared Function GetItemCampo(ByVal values As List(Of String), ByVal index As Integer) As String

        Dim condicao = values Is Nothing OrElse Not values.Any()
        If condicao Then Return String.Empty

        ' If a row has fewer fields than there are columns, the missing cells get an empty string.
        ' For example, two fields with index 2 gives 2 < 3, so the result is empty.
        If values.Count < index + 1 Then Return String.Empty
        Return values(index)
    End Function

#End Region

End Class
End Namespace
