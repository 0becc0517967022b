Partial Class EFA025
    Inherits Telerik.Reporting.Report

    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtAnoInicio As Telerik.Reporting.TextBox
    Private WithEvents txtAnoFim As Telerik.Reporting.TextBox
    Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
End Class
