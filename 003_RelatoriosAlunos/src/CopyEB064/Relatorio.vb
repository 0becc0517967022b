Namespace Relatorios.Alunos.CopyEB064
''' <summary>
''' Report over EB064.Formula records; the group header shows a fixed label, the record's nome and
''' Table1, whose columns SetToReport rebuilds.
''' </summary>
Public Class Relatorio
    Inherits Telerik.Reporting.Report
   Dim SourceLista As New List(Of EB064.Formula)
   Dim PropertieInfos As New Dictionary(Of String, Reflection.PropertyInfo)

   Dim PrimeiroItemCompleto As Boolean

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the designer items already exist when the report is
        ' passed in.
        Utils.SetDadosComuns(Me)

    End Sub

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2677080631256104R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox11, Me.Table1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99970054626465R), Telerik.Reporting.Drawing.Unit.Cm(1.7676079273223877R))
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.376210689544678R), Telerik.Reporting.Drawing.Unit.Cm(1.0107550621032715R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "DISCIPLINAS"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.376209259033203R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.601202011108398R), Telerik.Reporting.Drawing.Unit.Cm(0.49980029463768005R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.nome"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9233890771865845R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.2675071954727173R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox4)
        TableGroup1.Name = "tableGroup"
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.376511096954346R), Telerik.Reporting.Drawing.Unit.Cm(0.5001007914543152R))
        Me.Table1.Name = "Table1"
        TableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup2.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup2)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9233890771865845R), Telerik.Reporting.Drawing.Unit.Cm(1.2675071954727173R))
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9233890771865845R), Telerik.Reporting.Drawing.Unit.Cm(1.2675071954727173R))
        Me.TextBox4.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.Shape1, Me.TextBox1, Me.PictureBox2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7018749713897705R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5695831775665283R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.NomeEscola"
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemEscola"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.199798583984375R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132291778922081R)
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB064.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB064"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Designer-created items: InitializeComponent assigns each one and places it in a section or
    ''' container, so all are Nothing until it runs.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits inside Panel1 under TextBox11 and right of TextBox36; SetToReport discards its designer
    ''' column, row and TextBox4 cell at run time.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

   ''' <summary>
   ''' Rebuilds Table1 with one column per record in source, then binds the report to that same
   ''' source.
   ''' </summary>
   Public Sub SetToReport(ByVal source As IEnumerable(Of EB064.Formula), ByVal num As Integer)
      ' Drops the designer's sample column, row and cell, so repeated calls do not accumulate
      ' columns.
      Table1.ColumnGroups.Clear()
      Table1.Body.Columns.Clear()
      Table1.Body.Rows.Clear()
      ' Row groups are cleared together with body rows, so GarantirLinha starts from zero rows and
      ' keeps each row paired with one row group.
      Table1.RowGroups.Clear()

      ' Column index of the current record; it rises once per record, so body column N lines up
      ' with the Nth column group added below.
      Dim indice As Integer = 0

      For Each formula In source
         Dim grupo = New Telerik.Reporting.TableGroup
         ' Column groups and body columns are added in pairs, in source order; an empty source
         ' leaves no columns.
         Table1.ColumnGroups.Add(grupo)
         ' Columns are 1 inch wide, while the cells placed in them are sized 1.1 inches.
         Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Inch(1)))

         Dim caixaNome = New Telerik.Reporting.TextBox
         caixaNome.Style.BorderColor.Default = System.Drawing.Color.Black
         caixaNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
         caixaNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1), Telerik.Reporting.Drawing.Unit.Inch(0.1))
         ' Sets the header text to the record's nome as a fixed value rather than a field
         ' expression.
         caixaNome.Value = formula.nome
         grupo.ReportItem = caixaNome
         Table1.Items.Add(caixaNome)
         ' Each coisa takes two body rows: coisa1 at linha and coisa2 at linha + 1, so the third
         ' coisa (linha 4) fills rows 4 and 5.
         Dim linha As Integer = 0

         ' A record with an empty lCoisas gets a header cell but no body cells.
         For Each coisa In formula.lCoisas
            Dim caixa1 = New Telerik.Reporting.TextBox
            caixa1.Style.BorderColor.Default = System.Drawing.Color.Black
            caixa1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            caixa1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1), Telerik.Reporting.Drawing.Unit.Inch(0.1))
            caixa1.Value = coisa.coisa1
            ' Makes row linha + 1 exist before either cell is set. Rows are shared by all columns:
            ' if the first record has one coisa (rows 0 and 1) and the next has two, rows 2 and 3
            ' are added and stay empty in the first column.
            GarantirLinha(linha + 1)
            Table1.Body.SetCellContent(linha, indice, caixa1)

            Dim caixa2 = New Telerik.Reporting.TextBox
            caixa2.Style.BorderColor.Default = System.Drawing.Color.Black
            caixa2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            caixa2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1), Telerik.Reporting.Drawing.Unit.Inch(0.1))
            caixa2.Value = coisa.coisa2
            Table1.Body.SetCellContent(linha + 1, indice, caixa2)

            ' Each cell is also added to Table1.Items, in the same way the designer adds TextBox4
            ' after SetCellContent.
            Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {caixa1, caixa2})
            linha += 2
         Next
         indice += 1
      Next

      ' The report enumerates source again after the loop, so source must yield the same records
      ' twice.
      DataSource = source
   End Sub

   ''' <summary>
   ''' Appends 0.1-inch rows, each with its own row group, until index linha exists. For example,
   ''' with 2 rows and linha 3, it adds two rows to reach 4. It never removes rows.
   ''' </summary>
   Private Sub GarantirLinha(ByVal linha As Integer)
      While Table1.Body.Rows.Count <= linha
         Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Inch(0.1)))
         Table1.RowGroups.Add(New Telerik.Reporting.TableGroup)
      End While
   End Sub

End Class
End Namespace
