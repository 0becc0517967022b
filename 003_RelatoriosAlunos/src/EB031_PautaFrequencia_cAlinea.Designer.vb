Namespace Relatorios.Alunos
Partial Class EB031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Private WithEvents detail As Telerik.Reporting.DetailSection

    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Private WithEvents TextBox2 As Telerik.Reporting.TextBox

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Private WithEvents Group1 As Telerik.Reporting.Group

    Private WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection

    Private WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection

    Private WithEvents TextBox242 As Telerik.Reporting.TextBox

    Private WithEvents TextBox241 As Telerik.Reporting.TextBox

    Private WithEvents TextBox240 As Telerik.Reporting.TextBox

    Private WithEvents TextBox244 As Telerik.Reporting.TextBox

    Private WithEvents TextBox245 As Telerik.Reporting.TextBox

    Private WithEvents TextBox246 As Telerik.Reporting.TextBox

    Private WithEvents TextBox247 As Telerik.Reporting.TextBox

    Private WithEvents TextBox249 As Telerik.Reporting.TextBox

    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    Private WithEvents Table5 As Telerik.Reporting.Table

    Private WithEvents txtProcesso1 As Telerik.Reporting.TextBox

    Private WithEvents TextBox251 As Telerik.Reporting.TextBox

    Private WithEvents TextBox252 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses253 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses254 As Telerik.Reporting.TextBox

    Private WithEvents txtNV1 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses256 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses257 As Telerik.Reporting.TextBox

    Private WithEvents txtNV2 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses259 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses260 As Telerik.Reporting.TextBox

    Private WithEvents txtNV3 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses262 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses263 As Telerik.Reporting.TextBox

    Private WithEvents txtNV4 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses265 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses266 As Telerik.Reporting.TextBox

    Private WithEvents txtNV5 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses268 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses269 As Telerik.Reporting.TextBox

    Private WithEvents txtNV6 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses271 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses272 As Telerik.Reporting.TextBox

    Private WithEvents txtNV7 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses274 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses275 As Telerik.Reporting.TextBox

    Private WithEvents txtNV8 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses277 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses278 As Telerik.Reporting.TextBox

    Private WithEvents txtNV9 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses280 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses281 As Telerik.Reporting.TextBox

    Private WithEvents txtNV10 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses283 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses284 As Telerik.Reporting.TextBox

    Private WithEvents txtNV11 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses286 As Telerik.Reporting.TextBox

    Private WithEvents txtAbcenses287 As Telerik.Reporting.TextBox

    Private WithEvents txtNV12 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea1 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea2 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea3 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea4 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea5 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea6 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea7 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea8 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea9 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea10 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea11 As Telerik.Reporting.TextBox

    Private WithEvents txtAlinea12 As Telerik.Reporting.TextBox

    Private WithEvents TextBox301 As Telerik.Reporting.TextBox

    Private WithEvents TextBox302 As Telerik.Reporting.TextBox

    Private WithEvents TextBox303 As Telerik.Reporting.TextBox

    Private WithEvents TextBox304 As Telerik.Reporting.TextBox

    Private WithEvents TextBox305 As Telerik.Reporting.TextBox

    Private WithEvents TextBox306 As Telerik.Reporting.TextBox

    Private WithEvents TextBox307 As Telerik.Reporting.TextBox

    Private WithEvents TextBox309 As Telerik.Reporting.TextBox

    Private WithEvents TextBox311 As Telerik.Reporting.TextBox

    Private WithEvents TextBox312 As Telerik.Reporting.TextBox

    Private WithEvents TextBox314 As Telerik.Reporting.TextBox

    Private WithEvents TextBox316 As Telerik.Reporting.TextBox

    Private WithEvents TextBox317 As Telerik.Reporting.TextBox
End Class
End Namespace
