Namespace Relatorios.Alunos
''' <summary>
''' Report width 19 cm fills A4's 21 cm minus two 10 mm margins.
''' </summary>
Public Class SubBoletimVacinas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the single-row vaccination layout through InitializeComponent; being Friend, only
    ''' code in the same assembly can create it.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()

    End Sub

    '''<summary>
    '''Required method for telerik Reporting designer support - do not change
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Dim detail As Telerik.Reporting.DetailSection = New Telerik.Reporting.DetailSection()
        Dim TextBox56 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox109 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox108 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox107 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox90 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox117 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'detail
        '
        detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23622046411037445R)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox56, TextBox109, TextBox108, TextBox107, TextBox90, TextBox117})
        detail.Name = "detail"
        '
        'TextBox56
        '
        TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox56.Name = "TextBox56"
        TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.687432289123535R), Telerik.Reporting.Drawing.Unit.Cm(0.4499983787536621R))
        TextBox56.Style.Color = System.Drawing.Color.Navy
        TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox56.Value = "Validade vacinas do tétano: __/__/____"
        '
        'TextBox109
        '
        TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.008541107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox109.Name = "TextBox109"
        TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox109.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox109.Style.Color = System.Drawing.Color.Navy
        TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox109.Value = "Não"
        '
        'TextBox108
        '
        TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox108.Name = "TextBox108"
        TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox108.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        TextBox108.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox107
        '
        TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.100001335144043R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox107.Name = "TextBox107"
        TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        TextBox107.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox107.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox107.Style.Color = System.Drawing.Color.Navy
        TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox107.Value = "Sim"
        '
        'TextBox90
        '
        TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox90.Name = "TextBox90"
        TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        TextBox90.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        TextBox90.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox117
        '
        TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R))
        TextBox117.Name = "TextBox117"
        TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        TextBox117.Style.Color = System.Drawing.Color.Navy
        TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox117.Value = "Boletim de vacinas atualizado"
        '
        'SubDisciplinaFrequenciaFacultativa
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detail})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Serves as the report's DataSource, with its schema taken from the
    ''' SubEducacaoMoralReligiosa.Formula type.
    ''' </summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
End Namespace
