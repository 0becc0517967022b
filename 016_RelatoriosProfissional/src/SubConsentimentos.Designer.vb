Partial Class SubConsentimentos
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.txtDescricao = New Telerik.Reporting.TextBox()
        Me.txtResposta = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtDescricao
        '
        Me.txtDescricao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtDescricao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescricao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescricao.Value = "= Fields.Descricao"
        '
        'txtResposta
        '
        Me.txtResposta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtResposta.Name = "txtResposta"
        Me.txtResposta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtResposta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtResposta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResposta.Value = "= Fields.Resposta"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.45R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescricao, Me.txtResposta})
        Me.detail.Name = "detail"
        '
        'SubConsentimentos
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "SubConsentimentos"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents txtDescricao As Telerik.Reporting.TextBox
    Friend WithEvents txtResposta As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
End Class
