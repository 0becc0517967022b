Namespace Relatorios.Alunos
Partial Class Subreport_P004
    Inherits Telerik.Reporting.Report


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

    Friend WithEvents TextBox553 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox554 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox555 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox557 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox559 As Telerik.Reporting.TextBox

    Friend WithEvents Panel13 As Telerik.Reporting.Panel

    Friend WithEvents TextBox560 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox561 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox562 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox563 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox564 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox565 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox566 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox567 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox568 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox569 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox570 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox571 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox572 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox573 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox574 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox575 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox576 As Telerik.Reporting.TextBox

    Friend WithEvents Table13 As Telerik.Reporting.Table
End Class
End Namespace
