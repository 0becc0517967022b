Namespace Relatorios.Alunos
Partial Class SubAssinaturas_EE_DT

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Dim detail As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim HtmlTextBox3 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox6 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox1 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        Dim TextBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.55118113756179809R)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel4})
        detail.Name = "detail"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox3, Me.Shape6, TextBox6})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.39697185158729553R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape6.Style.LineColor = System.Drawing.Color.Black
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox1, Me.Shape7, TextBox1})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.3997983932495117R), Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.741173267364502R), Telerik.Reporting.Drawing.Unit.Cm(0.39697185158729553R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.458526611328125R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'HtmlTextBox3
        '
        HtmlTextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.097069866955280304R))
        HtmlTextBox3.Name = "HtmlTextBox6"
        HtmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox3.Value = "O(A) Encarregado(a) de Educação:"
        '
        'TextBox6
        '
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.54726845026016235R))
        TextBox6.Name = "TextBox104"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = "Data: __/__/____"
        '
        'HtmlTextBox1
        '
        HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.097069866955280304R))
        HtmlTextBox1.Name = "HtmlTextBox7"
        HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.540973424911499R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox1.Value = "O(A) Diretor(a) de Turma:"
        '
        'TextBox1
        '
        TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.54726845026016235R))
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox1.Value = "Data: __/__/____"
        '
        'SubAssinaturas_EE_DT
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detail})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Private WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Private WithEvents Shape7 As Telerik.Reporting.Shape
End Class
End Namespace
