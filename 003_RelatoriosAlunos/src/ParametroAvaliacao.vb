Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Public Class ParametroAvaliacao
    Inherits Telerik.Reporting.Report

    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    ''' <summary>
    ''' Each data item becomes one detail row: Parametro on the left (about 15.29 cm) and Nota on
    ''' the right (about 3.56 cm), which fills the 19 cm report width.
    ''' </summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
		Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.TextBox27 = New Telerik.Reporting.TextBox()
		Me.TextBox26 = New Telerik.Reporting.TextBox()
		Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
		Me.TextBox56 = New Telerik.Reporting.TextBox()
		Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'detail
		'
		Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5000002384185791R)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.TextBox26})
		Me.detail.Name = "detail"
		'
		'TextBox27
		'
		Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.319375038146973R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5612506866455078R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
		Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox27.Style.Color = System.Drawing.Color.Black
		Me.TextBox27.Style.Font.Bold = False
		Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox27.Value = "= Fields.Nota"
		'
		'TextBox26
		'
		Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.292716026306152R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
		Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox26.Style.Color = System.Drawing.Color.Black
		Me.TextBox26.Style.Font.Bold = False
		Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox26.Value = "= Fields.Parametro"
		'
		'ReportHeaderSection1
		'
		Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209290R)
		Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56})
		Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
		'
		'TextBox56
		'
		Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
		Me.TextBox56.Name = "TextBox56"
		Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9792749881744385R), Telerik.Reporting.Drawing.Unit.Cm(0.49980029463768005R))
		Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox56.Style.Color = System.Drawing.Color.Navy
		Me.TextBox56.Style.Font.Bold = True
		Me.TextBox56.Style.Font.Italic = True
		Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox56.Value = "AVALIAÇÃO GLOBAL"
		'
		'ObjectDataSource1
		'
		Me.ObjectDataSource1.Name = "ObjectDataSource1"
		Me.DataSource = Me.ObjectDataSource1
		'
		'RelatorioParametroAvaliacao
		'
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
		Me.Name = "RelatorioParametroAvaliacao"
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
		Me.Style.BackgroundColor = System.Drawing.Color.White
		styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
		styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
		styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
		Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

    ''' <summary>
    ''' InitializeComponent sets DataSource to the empty ObjectDataSource1, so AddSource must be
    ''' called after construction for its rows to take effect.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The text boxes bind these property names as Fields.Parametro and Fields.Nota, so renaming
    ''' either breaks that column.
    ''' </summary>
    Public Class Formula

        Public Property Parametro As String

        ''' <summary>
        ''' The value is shown as text, with no number formatting, centered in its column.
        ''' </summary>
        Public Property Nota As String

    End Class

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        ' This replaces the designer's ObjectDataSource1, so rows come only from this list.
        DataSource = item
    End Sub

    ''' <summary>
    ''' Converts the table with the ToTypedList extension, so both overloads end in the same
    ''' DataSource assignment.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class
End Namespace
