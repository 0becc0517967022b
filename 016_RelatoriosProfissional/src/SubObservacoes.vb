''' <summary>
''' The HTML box fills the 11.1 cm detail band, so it spans the whole subreport width.
''' </summary>
Public Class SubObservacoes
	Inherits Telerik.Reporting.Report

	''' <summary>
	''' Shows the given observation text, after it passes through P125_Moita.GetValue, as HTML in
	''' the single 0.7 cm detail band, which KeepTogether keeps from splitting across pages.
	''' </summary>
	Public Sub New(observacoes As String)

		' This call is required by the designer.
		InitializeComponent()

		' Set after InitializeComponent, which assigns an empty Value and would overwrite this.
		htmlTextBox.Value = P125_Moita.GetValue(observacoes)
		' Add any initialization after the InitializeComponent() call.

	End Sub

	'''<summary>
	'''Required method for telerik Reporting designer support - do not change
	'''the contents of this method with the code editor.
	'''</summary>
	Private Sub InitializeComponent()
		Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.TextBox6 = New Telerik.Reporting.TextBox()
		Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		Me.htmlTextBox = New Telerik.Reporting.HtmlTextBox()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'detail
		'
		Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R)
		Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.htmlTextBox})
		Me.detail.KeepTogether = True
		Me.detail.Name = "detail"
		'
		'TextBox6
		'
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0001003742218018R))
		Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gray
		Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.TextBox6.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TextBox6.Style.Font.Bold = False
		Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.TextBox6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
		Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.0R)
		Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		'
		'ObjectDataSource1
		'
		Me.ObjectDataSource1.Name = "ObjectDataSource1"
		'
		'htmlTextBox
		'
		Me.htmlTextBox.Docking = Telerik.Reporting.DockingStyle.Fill
		Me.htmlTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
		Me.htmlTextBox.Name = "htmlTextBox"
		Me.htmlTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
		Me.htmlTextBox.Style.BorderColor.Default = System.Drawing.Color.Gray
		Me.htmlTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.htmlTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
		Me.htmlTextBox.Style.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.htmlTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		Me.htmlTextBox.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.0R)
		Me.htmlTextBox.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(3.0R)
		Me.htmlTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
		Me.htmlTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.htmlTextBox.Value = ""
		'
		'SubObservacoes
		'
		Me.DataSource = Me.ObjectDataSource1
		Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
		Me.Name = "P68"
		Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
		styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
		Me.Width = Telerik.Reporting.Drawing.Unit.Cm(11.100000381469727R)
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
	Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
	Friend WithEvents detail As Telerik.Reporting.DetailSection
	''' <summary>
	''' This is the report's only visible item, because the detail band holds nothing else and the
	''' report holds only that band.
	''' </summary>
	Friend WithEvents htmlTextBox As Telerik.Reporting.HtmlTextBox
End Class
