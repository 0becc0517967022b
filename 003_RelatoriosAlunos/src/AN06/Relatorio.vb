' Holds references to controls of a Telerik Reporting report: dozens of text boxes, one picture
' box and a page footer section, each a Friend WithEvents field. Because the class is Partial,
' these fields join any other declarations of Relatorio in this namespace to form one class.
' Fields start as Nothing, so each must be assigned before it is read or its events can fire.
Namespace Relatorios.Alunos.AN06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses react to this control's events, and assigning a
    ''' new instance to the field moves those handlers to it. Friend exposes the field to any code
    ''' in the same assembly, so renaming it breaks those references too.
    ''' </summary>
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox296 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox297 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox255 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox263 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox271 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox279 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox287 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox256 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox264 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox272 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox280 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox288 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox257 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox265 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox274 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox281 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox289 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A PictureBox shows an image rather than text, unlike every other control field here.
    ''' </summary>
    Friend WithEvents pb_ImagemGoverno As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' A page footer section is rendered at the bottom of each page, so items placed in it repeat
    ''' on every page.
    ''' </summary>
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
End Class
End Namespace
