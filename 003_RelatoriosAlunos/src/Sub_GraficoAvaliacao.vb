Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Namespace Relatorios.Alunos
Public Class Sub_GraficoAvaliacao
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Table11 As Telerik.Reporting.Table
    Friend WithEvents Panel17 As Telerik.Reporting.Panel
    Friend WithEvents TextBox293 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The section is 9.7 cm tall, so the picture placed 0.5 cm down with an 8.8 cm height ends at
    ''' 9.3 cm and leaves 0.4 cm of space below it. It is the only item added to the report's Items,
    ''' and it draws a solid border along its top.
    ''' </summary>
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Stretch sizing fills the 16.7 x 8.8 cm box whatever the image's aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox301 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox302 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox300 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox306 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox307 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private Sub InitializeComponent()
        Dim group178 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule8 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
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
        'groupHeaderSection3
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(9.6999998092651367R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox2})
        Me.groupHeaderSection3.KeepTogether = False
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupHeaderSection3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        'PictureBox2
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.GraficoAvaliacao"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(8.7999992370605469R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox2.Style.Visible = True
        'Table11
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.2999949455261231R)))
        Me.Table11.Body.SetCellContent(0, 0, Me.Panel17)
        tableGroup18.Name = "tableGroup18"
        Me.Table11.ColumnGroups.Add(tableGroup18)
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel17})
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.51286756992340088R), Telerik.Reporting.Drawing.Unit.Cm(44.700004577636719R))
        Me.Table11.Name = "Table11"
        detailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup6.Name = "detailTableGroup6"
        Me.Table11.RowGroups.Add(detailTableGroup6)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.2999949455261231R))
        'Panel17
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.2999949455261231R))
        Me.Panel17.StyleName = ""
        'TextBox293
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.76729166507720947R))
        'TextBox76
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox76.StyleName = ""
        'TextBox301
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox301.StyleName = ""
        'TextBox302
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.StyleName = ""
        'TextBox300
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.StyleName = ""
        'TextBox306
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox306.StyleName = ""
        'TextBox307
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox307.StyleName = ""
        'ObjectDataSource1
        Me.ObjectDataSource1.DataSource = GetType(RelatorioEB135_RFP.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        'group178
        group178.GroupHeader = Me.groupHeaderSection3
        group178.Name = "group40"
        'Sub_GraficoAvaliacao
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group178})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection3})
        Me.Name = "Relatorio_EB135"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule8.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule8})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.69999885559082R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "Construtor Sub Report"
    ''' <summary>
    ''' InitializeComponent builds the whole layout here, so each instance already has the picture
    ''' section and its binding before SetToSubReport supplies the data.
    ''' </summary>
    Sub New()
        'Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        'Insira quaisquer inicializações depois da chamada InitializeComponent().
    End Sub

    Public Sub SetToSubReport(item As Dados)
        ' Set this before rendering, since the chart is only read from this object through that
        ' binding.
        Me.DataSource = item
    End Sub

#End Region

    ''' <summary>
    ''' An instance passed to SetToSubReport becomes the report's whole data source, and its image
    ''' is the only field the layout binds.
    ''' </summary>
    Public Class Dados
        ''' <summary>
        ''' PictureBox2 binds to "=Fields.GraficoAvaliacao", so renaming this property leaves the
        ''' picture empty.
        ''' </summary>
        Public Property GraficoAvaliacao As System.Drawing.Image
    End Class


End Class
End Namespace
