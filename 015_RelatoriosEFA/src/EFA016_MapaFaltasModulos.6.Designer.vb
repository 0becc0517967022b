Partial Class EFA016_MapaFaltasModulos
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEFA As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox
    Private WithEvents txtAnoFim As Telerik.Reporting.TextBox
    Private WithEvents txtAnoInicio As Telerik.Reporting.TextBox
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
End Class
