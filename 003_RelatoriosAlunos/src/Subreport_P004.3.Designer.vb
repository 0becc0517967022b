Namespace Relatorios.Alunos
Partial Class Subreport_P004
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox233 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox234 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox235 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox236 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox237 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox238 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox239 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox240 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox241 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox242 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc15_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc16_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc17_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc18_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc19_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc20_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc21_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc22_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc23_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc24_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc25_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc26_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc27_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc28_2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox257 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox258 As Telerik.Reporting.TextBox

    Friend WithEvents Table5 As Telerik.Reporting.Table

    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc1_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc2_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc3_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc4_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc5_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc6_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc7_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc8_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc9_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc10_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc11_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc12_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc13_2 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc14_2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox202 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox203 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox204 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox205 As Telerik.Reporting.TextBox

    Friend WithEvents Panel5 As Telerik.Reporting.Panel

    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox212 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox213 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox215 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox216 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox217 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox218 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox219 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox220 As Telerik.Reporting.TextBox
End Class
End Namespace
