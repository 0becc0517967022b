Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
''' <summary>
''' Subreport showing one detail line about the previous enrolment and an NEE check box; SetFormula
''' fills that line and swaps the design-time source for a Formula object.
''' </summary>
Public Class SubSituacaoUltimaMatricula
	Inherits Telerik.Reporting.Report

	''' <summary>
	''' Design-time schema, taken from another report's Formula type, used only until SetFormula
	''' assigns DataSource.
	''' </summary>
	Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
	Private WithEvents txtFrequentou As Telerik.Reporting.HtmlTextBox
	''' <summary>
	''' Prints "X" when the bound NEE field is True, otherwise blank; TextBox33 is its "NEE" caption
	''' placed just left of it.
	''' </summary>
	Private WithEvents TextBox131 As Telerik.Reporting.TextBox
	Private WithEvents TextBox33 As Telerik.Reporting.TextBox

	Friend Sub New()
		InitializeComponent()
	End Sub

	Private Sub InitializeComponent()
		Dim detail As Telerik.Reporting.DetailSection
		Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		Me.txtFrequentou = New Telerik.Reporting.HtmlTextBox()
		Me.TextBox131 = New Telerik.Reporting.TextBox()
		Me.TextBox33 = New Telerik.Reporting.TextBox()
		detail = New Telerik.Reporting.DetailSection()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'detail
		'
		detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25R)
		detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFrequentou, Me.TextBox131, Me.TextBox33})
		detail.Name = "detail"
		'
		'ObjectDataSource1
		'
		Me.ObjectDataSource1.DataSource = GetType(SubEducacaoMoralReligiosa.Formula)
		Me.ObjectDataSource1.Name = "ObjectDataSource1"
		'
		'txtFrequentou
		'
		Me.txtFrequentou.CanGrow = False
		Me.txtFrequentou.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R))
		Me.txtFrequentou.Name = "txtFrequentou"
		Me.txtFrequentou.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
		Me.txtFrequentou.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtFrequentou.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		'
		'TextBox131
		'
		Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.965208053588867R), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R))
		Me.TextBox131.Name = "TextBox131"
		Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9261487722396851R), Telerik.Reporting.Drawing.Unit.Cm(0.39979955554008484R))
		Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
		Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.TextBox131.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox131.Style.Font.Strikeout = False
		Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox131.Value = "= IIf(Fields.NEE = True, ""X"", """")"
		'
		'TextBox33
		'
		Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.171457290649414R), Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R))
		Me.TextBox33.Name = "TextBox33"
		Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7935529351234436R), Telerik.Reporting.Drawing.Unit.Cm(0.39979955554008484R))
		Me.TextBox33.Style.Color = System.Drawing.Color.Navy
		Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox33.Value = "NEE"
		'
		'SubSituacaoUltimaMatricula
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

	Public Class Formula
		Public Property MostraLE As Boolean
		Public Property NEE As Boolean
		Public Property LEI As String = ""
		Public Property LEII As String = ""
		Public Property AnoAnterior As String
		Public Property AnoLectivo As String
		Public Property TurmaAnterior As String
	End Class

	''' <summary>
	''' Builds the HTML line from form, then binds the report to it, so the NEE box reads Fields.NEE
	''' from that object.
	''' </summary>
	Friend Sub SetFormula(form As Formula)
		' Only TurmaAnterior and the language names go through ToHtml; AnoLectivo and AnoAnterior
		' are inserted as given.
		txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong> {3}".FormatWith(form.AnoLectivo,
																	   form.AnoAnterior, ToHtml(form.TurmaAnterior),
																	   If(form.MostraLE, ": Língua Estrangeira I - <strong>" & ToHtml(form.LEI) & "</strong>", ""))
		' LEII is added only when languages are shown and it is not empty; LEI is shown even when
		' empty.
		If form.MostraLE AndAlso Not String.IsNullOrEmpty(form.LEII) Then
			txtFrequentou.Value &= " / Língua Estrangeira II - <strong>" & ToHtml(form.LEII) & "</strong>"
		End If


		' The single Formula object becomes the only record, so Fields.NEE reads its property.
		DataSource = form
	End Sub

End Class

End Namespace
