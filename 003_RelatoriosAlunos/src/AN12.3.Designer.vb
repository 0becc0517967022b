Namespace Relatorios.Alunos
Partial Class AN12
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox319 As Telerik.Reporting.TextBox
    Private WithEvents TextBox181 As Telerik.Reporting.TextBox
    Private WithEvents TextBox182 As Telerik.Reporting.TextBox
    Private WithEvents TextBox184 As Telerik.Reporting.TextBox
    Private WithEvents TextBox185 As Telerik.Reporting.TextBox
    Private WithEvents TextBox188 As Telerik.Reporting.TextBox
    Private WithEvents TextBox179 As Telerik.Reporting.TextBox
    Private WithEvents TextBox196 As Telerik.Reporting.TextBox
    Private WithEvents TextBox186 As Telerik.Reporting.TextBox
    Private WithEvents TextBox187 As Telerik.Reporting.TextBox
    Private WithEvents TextBox193 As Telerik.Reporting.TextBox
    Private WithEvents TextBox178 As Telerik.Reporting.TextBox
    Private WithEvents TextBox180 As Telerik.Reporting.TextBox
    Private WithEvents TextBox205 As Telerik.Reporting.TextBox
    Private WithEvents TextBox204 As Telerik.Reporting.TextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents TextBox199 As Telerik.Reporting.TextBox
    Private WithEvents TextBox203 As Telerik.Reporting.TextBox
    Private WithEvents TextBox198 As Telerik.Reporting.TextBox
    Private WithEvents TextBox128 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox127 As Telerik.Reporting.TextBox
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    Private WithEvents TextBox218 As Telerik.Reporting.TextBox
    Private WithEvents TextBox214 As Telerik.Reporting.TextBox
    Private WithEvents TextBox228 As Telerik.Reporting.TextBox

End Class
End Namespace
