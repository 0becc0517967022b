Imports System.ComponentModel
Imports System.Reflection
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.CEF002
''' <summary>
''' Lays out a landscape A4 diploma page as a Telerik report and feeds it a list of Formula records,
''' one detail section per record. The constructor seeds one record with the school name and the two
''' images. The AddSource overloads then route every incoming record through the single-item
''' version. The first record is merged into the seed, and each later one is appended, borrowing a
''' missing school name or image from the seed. SetToReport must run last to swap the designer's
''' ObjectDataSource1 binding for the collected list.
''' </summary>
Public Class Relatorio
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim TextBox4_Value As System.String = resources.GetString("TextBox4.Value")
        Dim PictureWatermark1 As Telerik.Reporting.Drawing.PictureWatermark = New Telerik.Reporting.Drawing.PictureWatermark()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.25R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.TextBox1, Me.Shape2, Me.TextBox9})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderColor.Left = System.Drawing.Color.Red
        Me.pageHeaderSection1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemMEC"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.86R), Telerik.Reporting.Drawing.Unit.Cm(3.31R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(4.0983333587646484R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.1000002622604372R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(25R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Diploma"
        '
        'Shape2
        '
        Me.Shape2.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom))
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape()
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13239158689975739R), Telerik.Reporting.Drawing.Unit.Cm(3.5500998497009277R))
        Me.Shape2.Stretch = False
        Me.Shape2.Style.Color = System.Drawing.Color.Red
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Shape2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(-0.05000000074505806R)
        '
        'TextBox9
        '
        Me.TextBox9.Anchoring = ((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom))
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.27000001072883606R), Telerik.Reporting.Drawing.Unit.Cm(1.25R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97299975156784058R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Red
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox9.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(13.649899482727051R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox4, Me.TextBox3, Me.Shape3, Me.Shape5, Me.TextBox2, Me.PictureBox2})
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.None
        Me.detail.Style.BorderColor.Left = System.Drawing.Color.Red
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(7.6500000953674316R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.302083015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "{ Fields.Localidade} , em {Fields.DataDiploma}"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(10.082537651062012R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.46812549233436584R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "(assinatura e selo branco)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(9.848926544189453R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = " "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(8.7498998641967773R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.CargoDireccao"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.47624999284744263R), Telerik.Reporting.Drawing.Unit.Cm(1.5081249475479126R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R))
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox4.Style.Font.Underline = False
        Me.TextBox4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = TextBox4_Value
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.47624999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.47624999284744263R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(26.699998855590821R), Telerik.Reporting.Drawing.Unit.Cm(0.57416713237762451R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NomeEscola"
        '
        'Shape3
        '
        Me.Shape3.Anchoring = ((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left))
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape()
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.13239158689975739R), Telerik.Reporting.Drawing.Unit.Cm(13.149699211120605R))
        Me.Shape3.Stretch = False
        Me.Shape3.Style.Color = System.Drawing.Color.Red
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Shape3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(-0.070000000298023224R)
        '
        'Shape5
        '
        Me.Shape5.Anchoring = ((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left _
                    Or Telerik.Reporting.AnchoringStyles.Right))
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(13.149893760681152R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape()
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(255.60000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape5.Style.Color = System.Drawing.Color.Red
        Me.Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Shape5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.Shape5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.059999998658895493R)
        '
        'TextBox2
        '
        Me.TextBox2.Anchoring = ((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right))
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(12.429733276367188R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Red
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Red
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = " "
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemRodape"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.122917175292969R), Telerik.Reporting.Drawing.Unit.Cm(11.849899291992188R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.95999997854232788R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.Name = "RelatorioCEF002"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        PictureWatermark1.Image = CType(resources.GetObject("PictureWatermark1.Image"), Object)
        Me.PageSettings.Watermarks.Add(PictureWatermark1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape5 As Telerik.Reporting.Shape
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

#Region " Atributos "
    ''' <summary>
    ''' Records to print. The seed added in the constructor is always its first element, so the
    ''' First() calls below always find an element.
    ''' </summary>
    Private SourceList As New List(Of Formula)
    ''' <summary>
    ''' Property metadata of Formula keyed by name, built once in the constructor and used only to
    ''' copy values into the seed.
    ''' </summary>
    Private PropertieInfos As New Dictionary(Of String, PropertyInfo)
    ''' <summary>
    ''' False until the first AddSource record has been merged, and it selects merge or append for
    ''' each incoming record.
    ''' </summary>
    Private PrimeiroItemCompleto As Boolean
#End Region

#Region " Construtor "
    Public Sub New(ByVal preencheConstrutor As Construtor)

        ' This call is required by the designer.
        InitializeComponent()

        ' This seeds the single record that the first added item is merged into. If AddSource is
        ' never called, the report prints just this record.
        SourceList.Add(New Formula With {.NomeEscola = DadosComuns.Escola.Nome, .ImagemMEC = preencheConstrutor.ImagemMEC, .ImagemRodape = preencheConstrutor.ImagemRodape})

        ' Reflects over the seed's runtime type, which is Formula, so every property of an
        ' incoming Formula has an entry.
        PropertieInfos =
            SourceList.First().GetType().GetProperties().ToDictionary(Function(item) item.Name)
    End Sub
#End Region

#Region " Metodos Privados "
    Public Sub AddSource(ByVal item As Formula)

        If PrimeiroItemCompleto Then
            Dim primeiro As Formula = SourceList.First()
            ' For example, if the first record set NomeEscola to "A", a later record with Nothing
            ' there prints "A", while a non-Nothing value of its own is kept.
            If item.NomeEscola Is Nothing Then item.NomeEscola = primeiro.NomeEscola
            If item.ImagemMEC Is Nothing Then item.ImagemMEC = primeiro.ImagemMEC
            If item.ImagemRodape Is Nothing Then item.ImagemRodape = primeiro.ImagemRodape
            SourceList.Add(item)
        Else
            ' The first added record is never appended. Its non-Nothing values are merged into the
            ' seeded record. Later records take any missing school name or images from it.
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If
    End Sub

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        ' Items pass through one at a time in order, so with no earlier AddSource call the
        ' sequence's first element is the one merged.
        For Each formulaItem As Formula In item
            AddSource(formulaItem)
        Next
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Rows become Formula objects through ToTypedList and then follow the same merge-or-append
        ' path.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub SetToReport()
        ' Call this after all AddSource calls. Until then the report stays bound to
        ' ObjectDataSource1 rather than the collected records.
        DataSource = SourceList
    End Sub

    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)
        For Each propertieInfo As KeyValuePair(Of String, PropertyInfo) In PropertieInfos
            ' Properties that cannot be both read and written are skipped.
            If Not propertieInfo.Value.CanRead Then
                Continue For
            End If

            If Not propertieInfo.Value.CanWrite Then
                Continue For
            End If

            ' The index argument is Nothing because only non-indexed property reads are expected
            ' here.
            Dim objValue = propertieInfo.Value.GetValue(item, Nothing)

            If objValue Is Nothing Then
                Continue For
            End If

            ' This overwrites the seeded school name or images when the incoming value is set.
            ' Value-type properties are never Nothing, so they always overwrite.
            propertieInfo.Value.SetValue(SourceList.First, objValue, Nothing)

        Next
    End Sub
#End Region

End Class
End Namespace
