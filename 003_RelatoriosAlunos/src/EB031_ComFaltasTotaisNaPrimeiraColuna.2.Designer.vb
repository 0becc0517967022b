Namespace Relatorios.Alunos
Partial Class EB031_ComFaltasTotaisNaPrimeiraColuna
    Inherits Telerik.Reporting.Report

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Private WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents Group1 As Telerik.Reporting.Group
    Private WithEvents TextBox242 As Telerik.Reporting.TextBox
    Private WithEvents TextBox241 As Telerik.Reporting.TextBox
    Private WithEvents TextBox240 As Telerik.Reporting.TextBox
    Private WithEvents TextBox238 As Telerik.Reporting.TextBox
    Private WithEvents TextBox237 As Telerik.Reporting.TextBox
    Private WithEvents TextBox236 As Telerik.Reporting.TextBox
    Private WithEvents TextBox235 As Telerik.Reporting.TextBox
    Private WithEvents TextBox233 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents Group2 As Telerik.Reporting.Group
    Private WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents Table3 As Telerik.Reporting.Table
    Private WithEvents txtProcesso1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses80 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses90 As Telerik.Reporting.TextBox
    Private WithEvents txtNV1 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses94 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses96 As Telerik.Reporting.TextBox
    Private WithEvents txtNV2 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses100 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses102 As Telerik.Reporting.TextBox
    Private WithEvents txtNV3 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses106 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses108 As Telerik.Reporting.TextBox
    Private WithEvents txtNV4 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses112 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses113 As Telerik.Reporting.TextBox
    Private WithEvents txtNV5 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses115 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses119 As Telerik.Reporting.TextBox
    Private WithEvents txtNV6 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses126 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses139 As Telerik.Reporting.TextBox
    Private WithEvents txtNV7 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses143 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses261 As Telerik.Reporting.TextBox
    Private WithEvents txtNV8 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses263 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses264 As Telerik.Reporting.TextBox
    Private WithEvents txtNV9 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses266 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses267 As Telerik.Reporting.TextBox
    Private WithEvents txtNV10 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses269 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses270 As Telerik.Reporting.TextBox
    Private WithEvents txtNV11 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses272 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses273 As Telerik.Reporting.TextBox
    Private WithEvents txtNV12 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses275 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses276 As Telerik.Reporting.TextBox
    Private WithEvents txtNV13 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses278 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses280 As Telerik.Reporting.TextBox
    Private WithEvents txtNV14 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses282 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses283 As Telerik.Reporting.TextBox
    Private WithEvents txtNV15 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses285 As Telerik.Reporting.TextBox
    Private WithEvents txtAbcenses286 As Telerik.Reporting.TextBox
    Private WithEvents txtNV16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox289 As Telerik.Reporting.TextBox
    Private WithEvents TextBox293 As Telerik.Reporting.TextBox
    Private WithEvents TextBox294 As Telerik.Reporting.TextBox
    Private WithEvents TextBox296 As Telerik.Reporting.TextBox
    Private WithEvents TextBox299 As Telerik.Reporting.TextBox
    Private WithEvents TextBox300 As Telerik.Reporting.TextBox
    Private WithEvents TextBox305 As Telerik.Reporting.TextBox
    Private WithEvents TextBox312 As Telerik.Reporting.TextBox
    Private WithEvents TextBox315 As Telerik.Reporting.TextBox
    Private WithEvents TextBox316 As Telerik.Reporting.TextBox
    Private WithEvents TextBox317 As Telerik.Reporting.TextBox
    Private WithEvents TextBox318 As Telerik.Reporting.TextBox
End Class
End Namespace
