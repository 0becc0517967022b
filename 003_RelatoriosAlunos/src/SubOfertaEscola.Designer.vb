Namespace Relatorios.Alunos
Partial Class SubOfertaEscola
    Inherits Telerik.Reporting.Report

    Friend WithEvents txtOferta As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim detailSection1 As Telerik.Reporting.DetailSection
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtOferta = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        detailSection1 = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detailSection1
        '
        detailSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25R)
        detailSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOferta, Me.TextBox19})
        detailSection1.Name = "detail"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'txtOferta
        '
        Me.txtOferta.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit))
        Me.txtOferta.Name = "txtOferta"
        Me.txtOferta.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.4783325195312R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.399999797344208R), Telerik.Reporting.Drawing.Unit))
        Me.txtOferta.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txtOferta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtOferta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtOferta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtOferta.Value = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.1058333292603493R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.48688316345215R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.400000333786011R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Oferta de Escola:"
        '
        'SubOfertaEscola
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {detailSection1})
        Me.Name = "SubDisciplinaFrequenciaFacultativa"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
End Class
End Namespace
