Namespace P04_RelacaoTurma
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc8_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc9_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc10_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc11_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc12_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc13_8 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc14_8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox483 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox484 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox485 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox486 As Telerik.Reporting.TextBox

    Friend WithEvents Panel11 As Telerik.Reporting.Panel

    Friend WithEvents TextBox487 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox488 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox489 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox490 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox491 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox492 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox493 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox494 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox495 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox496 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox497 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox498 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox499 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox500 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox501 As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection

    Friend WithEvents Table12 As Telerik.Reporting.Table

    Friend WithEvents TextBox503 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox504 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox505 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox506 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox507 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox508 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox509 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox510 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox511 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox512 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox513 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox514 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox515 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox516 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox517 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox518 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox519 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox521 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox556 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox538 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox522 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox523 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox524 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc1_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc2_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc3_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc4_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc5_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc6_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc7_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc8_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc9_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc10_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc11_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc12_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc13_6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc14_6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox537 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox539 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox540 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox541 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox542 As Telerik.Reporting.TextBox

    Friend WithEvents Panel12 As Telerik.Reporting.Panel

    Friend WithEvents TextBox543 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox544 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox546 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox550 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox551 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox552 As Telerik.Reporting.TextBox
End Class
End Namespace
