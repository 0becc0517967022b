' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it. The student's texts (SetToReport's item) get a box each, which no declared name shows.
Namespace Relatorios.Alunos.EB186
Partial Class Relatorio
    Private Sub InitializeComponent()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox93.Name = "TextBox93"
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport2.Name = "SubReport2"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox6.Name = "TextBox6"
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Dim detail As New Telerik.Reporting.DetailSection() With {.Name = "detail"}
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.SubReport1, Me.SubReport2, Me.txtIDRelatorio, Me.TextBox13, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.txtCicloEnsino})
        LayoutSimples.Campos(detail, GetType(Formula).GetProperties().Where(Function(p) p.PropertyType Is GetType(String)).Select(Function(p) p.Name))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.PageFooterSection1, detail})
        Me.Name = "Relatorio"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
