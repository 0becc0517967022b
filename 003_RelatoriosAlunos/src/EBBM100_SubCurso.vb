Namespace Relatorios.Alunos
''' <summary>
''' Rules in InitializeComponent hide the rank labels, ranked course choices and subject boxes when
''' Fields.MostrarDadosAnoSeguinte equals "False"; the foreign-language row always shows.
''' </summary>
Public Class EBBM100_SubCurso
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The only section of the report; its 18 items include TextBox84, the foreign-language
    ''' caption, which InitializeComponent creates as a local variable rather than a field.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' TextBox8, TextBox4 and TextBox1 show Disciplina3, Disciplina2 and Disciplina1 on one row at
    ''' 2.6 cm, each 5.4 cm wide, starting at x 11.85, 6.06 and 0.16 cm.
    ''' </summary>
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The rank labels pair with the Curso10Ano fields: 1º and 2º sit on the row at 0.32 cm, and 3º
    ''' and 4º on the row at 0.93 cm.
    ''' </summary>
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape8, Shape7 and Shape6 draw the silver lines under the three subject boxes. They have no
    ''' formatting rule, so they stay visible when those boxes hide.
    ''' </summary>
    Private WithEvents Shape8 As Telerik.Reporting.Shape
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents Shape6 As Telerik.Reporting.Shape
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Private WithEvents TextBox87 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TextBox84 As Telerik.Reporting.TextBox
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        TextBox84 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3779526948928833R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox4, Me.TextBox1, Me.TextBox27, Me.TextBox86, Me.TextBox93, Me.Shape8, Me.Shape7, Me.Shape6, Me.TextBox95, Me.TextBox85, TextBox84, Me.TextBox87, Me.TextBox92, Me.TextBox91, Me.TextBox90, Me.TextBox89, Me.TextBox88})
        Me.detail.Name = "detail"
        '
        'TextBox8
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.853333473205566R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Fields.Disciplina3"
        '
        'TextBox4
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.058958053588867R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Disciplina2"
        '
        'TextBox1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1587499976158142R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=Fields.Disciplina1"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.662708282470703R), Telerik.Reporting.Drawing.Unit.Cm(1.5152082443237305R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2791891098022461R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "(Alemão, Espanhol, Francês ou Inglês)"
        '
        'TextBox86
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule11.Style.Visible = False
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.9331249594688416R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox86.Style.Color = System.Drawing.Color.Navy
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "3º"
        '
        'TextBox93
        '
        FormattingRule15.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule15.Style.Visible = False
        Me.TextBox93.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule15})
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.3245832920074463R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "1º"
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.853333473205566R), Telerik.Reporting.Drawing.Unit.Cm(3.0180554389953613R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.Shape8.Style.Color = System.Drawing.Color.Silver
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.058958053588867R), Telerik.Reporting.Drawing.Unit.Cm(3.0180554389953613R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.Shape7.Style.Color = System.Drawing.Color.Silver
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1587499976158142R), Telerik.Reporting.Drawing.Unit.Cm(3.0180556774139404R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.Shape6.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(2.0972914695739746R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox95.Style.Color = System.Drawing.Color.Navy
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "Disciplinas de Formação Específica:"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.609166622161865R), Telerik.Reporting.Drawing.Unit.Cm(1.5152082443237305R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8248915672302246R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=Fields.LinguaEstrangeira"
        '
        'TextBox84
        '
        TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(1.5152082443237305R))
        TextBox84.Name = "TextBox84"
        TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox84.Style.Color = System.Drawing.Color.Navy
        TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox84.Value = "Língua estrangeira de formação geral"
        '
        'TextBox87
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.TextBox87.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.9331249594688416R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4875164031982422R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox87.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.Color = System.Drawing.Color.Black
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "=Fields.Curso10Ano3"
        '
        'TextBox92
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule3.Style.Visible = False
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.3245832920074463R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4875164031982422R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Color = System.Drawing.Color.Black
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "=Fields.Curso10Ano1"
        '
        'TextBox91
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule8.Style.Visible = False
        Me.TextBox91.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.477499961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.3245832920074463R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4875164031982422R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox91.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox91.Style.Color = System.Drawing.Color.Black
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "=Fields.Curso10Ano2"
        '
        'TextBox90
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule9.Style.Visible = False
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9})
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.736666679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.3245832920074463R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox90.Style.Color = System.Drawing.Color.Navy
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "2º"
        '
        'TextBox89
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule10.Style.Visible = False
        Me.TextBox89.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.71020793914795R), Telerik.Reporting.Drawing.Unit.Cm(0.9331249594688416R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "4º"
        '
        'TextBox88
        '
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostrarDadosAnoSeguinte", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule7.Style.Visible = False
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule7})
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.477499961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.9331249594688416R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.492321014404297R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox88.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.Color = System.Drawing.Color.Black
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "=Fields.Curso10Ano4"
        '
        'EBBM100_SubCurso
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "EBBM100_SubCurso"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' InitializeComponent builds every box and rule here, so this must run before SetFormula
    ''' supplies data.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#Region "Formula Definition"
    ''' <summary>
    ''' Property names must match the =Fields expressions in InitializeComponent, such as
    ''' Curso10Ano1 or Disciplina3; renaming one leaves its box unbound.
    ''' </summary>
    Public Class Formula
        Public Property Curso10Ano1 As String
        Public Property Curso10Ano2 As String
        Public Property Curso10Ano3 As String
        Public Property Curso10Ano4 As String
        Public Property LinguaEstrangeira As String
        Public Property Disciplina1 As String
        Public Property Disciplina2 As String
        Public Property Disciplina3 As String
        ''' <summary>
        ''' The rules compare this value with the text "False", so an empty or missing value leaves
        ''' the boxes shown.
        ''' </summary>
        Public Property MostrarDadosAnoSeguinte As String
    End Class
#Region "Formula Population"
    ''' <summary>
    ''' The single Formula object becomes the data source, so the detail section renders one record.
    ''' </summary>
    Public Sub SetFormula(formula As Formula)
        MyBase.DataSource = formula
    End Sub
#End Region
#End Region
End Class
End Namespace
