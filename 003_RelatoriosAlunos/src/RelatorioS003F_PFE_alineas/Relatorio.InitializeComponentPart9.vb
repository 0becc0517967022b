' Plain layout for the missing InitializeComponentPart9: the controls that no other part names or places are
' named here and placed in their section; groups get their sections.
Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Class Relatorio
    Private Sub InitializeComponentPart9()
        Me.Table3.Name = "Table3"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox89.Name = "TextBox89"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox164, Me.TextBox165, Me.TextBox66, Me.TextBox160, Me.TextBox178, Me.TextBox174, Me.TextBox183, Me.TextBox184, Me.TextBox70, Me.TextBox120, Me.TextBox159, Me.TextBox187, Me.TextBox191, Me.TextBox192, Me.TextBox75, Me.TextBox122, Me.TextBox179, Me.TextBox188, Me.TextBox199, Me.TextBox200, Me.TextBox88, Me.TextBox127, Me.TextBox180, Me.TextBox189, Me.TextBox207, Me.TextBox208, Me.TextBox94, Me.TextBox128, Me.TextBox182, Me.TextBox190, Me.TextBox215, Me.TextBox216, Me.TextBox103, Me.TextBox147, Me.TextBox185, Me.TextBox193, Me.TextBox223, Me.TextBox224, Me.TextBox110, Me.TextBox148, Me.TextBox186, Me.TextBox194, Me.TextBox233, Me.TextBox234, Me.TextBox235, Me.TextBox236, Me.TextBox196, Me.TextBox197, Me.TextBox202, Me.TextBox205, Me.TextBox119, Me.TextBox201, Me.TextBox210, Me.TextBox211, Me.TextBox214, Me.TextBox219, Me.TextBox204, Me.TextBox213, Me.TextBox228, Me.TextBox229, Me.TextBox230, Me.TextBox225, Me.TextBox222, Me.TextBox218, Me.TextBox121})
    End Sub
End Class
End Namespace
