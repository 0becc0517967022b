Partial Class ParametroAvaliacao
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.txtParametro = New Telerik.Reporting.TextBox()
        Me.txtNota = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtParametro
        '
        Me.txtParametro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtParametro.Name = "txtParametro"
        Me.txtParametro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtParametro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtParametro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtParametro.Value = "= Fields.Parametro"
        '
        'txtNota
        '
        Me.txtNota.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtNota.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota.Value = "= Fields.Nota"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.45R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtParametro, Me.txtNota})
        Me.detail.Name = "detail"
        '
        'ParametroAvaliacao
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "ParametroAvaliacao"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents txtParametro As Telerik.Reporting.TextBox
    Friend WithEvents txtNota As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
End Class
