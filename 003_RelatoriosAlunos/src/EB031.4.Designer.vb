Namespace Relatorios.Alunos
Partial Class EB031
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox179 As Telerik.Reporting.TextBox

    Private WithEvents TextBox184 As Telerik.Reporting.TextBox

    Private WithEvents TextBox185 As Telerik.Reporting.TextBox

    Private WithEvents TextBox186 As Telerik.Reporting.TextBox

    Private WithEvents TextBox183 As Telerik.Reporting.TextBox

    Private WithEvents TextBox121 As Telerik.Reporting.TextBox

    Private WithEvents Table9 As Telerik.Reporting.Table

    Private WithEvents TextBox700 As Telerik.Reporting.TextBox

    Private WithEvents TextBox701 As Telerik.Reporting.TextBox

    Private WithEvents TextBox702 As Telerik.Reporting.TextBox

    Private WithEvents TextBox703 As Telerik.Reporting.TextBox

    Private WithEvents TextBox704 As Telerik.Reporting.TextBox

    Private WithEvents TextBox705 As Telerik.Reporting.TextBox

    Private WithEvents TextBox706 As Telerik.Reporting.TextBox

    Private WithEvents TextBox707 As Telerik.Reporting.TextBox

    Private WithEvents TextBox708 As Telerik.Reporting.TextBox

    Private WithEvents TextBox709 As Telerik.Reporting.TextBox

    Private WithEvents TextBox710 As Telerik.Reporting.TextBox

    Private WithEvents TextBox711 As Telerik.Reporting.TextBox

    Private WithEvents TextBox712 As Telerik.Reporting.TextBox

    Private WithEvents TextBox713 As Telerik.Reporting.TextBox

    Private WithEvents TextBox714 As Telerik.Reporting.TextBox

    Private WithEvents TextBox715 As Telerik.Reporting.TextBox

    Private WithEvents TextBox716 As Telerik.Reporting.TextBox

    Private WithEvents TextBox717 As Telerik.Reporting.TextBox

    Private WithEvents TextBox718 As Telerik.Reporting.TextBox

    Private WithEvents TextBox719 As Telerik.Reporting.TextBox

    Private WithEvents TextBox720 As Telerik.Reporting.TextBox

    Private WithEvents TextBox721 As Telerik.Reporting.TextBox

    Private WithEvents TextBox722 As Telerik.Reporting.TextBox

    Private WithEvents TextBox723 As Telerik.Reporting.TextBox

    Private WithEvents TextBox724 As Telerik.Reporting.TextBox

    Private WithEvents TextBox725 As Telerik.Reporting.TextBox

    Private WithEvents TextBox726 As Telerik.Reporting.TextBox

    Private WithEvents TextBox727 As Telerik.Reporting.TextBox

    Private WithEvents TextBox728 As Telerik.Reporting.TextBox

    Private WithEvents TextBox729 As Telerik.Reporting.TextBox

    Private WithEvents TextBox730 As Telerik.Reporting.TextBox

    Private WithEvents TextBox731 As Telerik.Reporting.TextBox

    Private WithEvents TextBox732 As Telerik.Reporting.TextBox

    Private WithEvents TextBox733 As Telerik.Reporting.TextBox

    Private WithEvents Table5 As Telerik.Reporting.Table

    Private WithEvents TextBox502 As Telerik.Reporting.TextBox

    Private WithEvents TextBox503 As Telerik.Reporting.TextBox

    Private WithEvents TextBox504 As Telerik.Reporting.TextBox

    Private WithEvents TextBox505 As Telerik.Reporting.TextBox

    Private WithEvents TextBox506 As Telerik.Reporting.TextBox

    Private WithEvents TextBox507 As Telerik.Reporting.TextBox

    Private WithEvents TextBox508 As Telerik.Reporting.TextBox

    Private WithEvents TextBox509 As Telerik.Reporting.TextBox

    Private WithEvents TextBox510 As Telerik.Reporting.TextBox

    Private WithEvents TextBox511 As Telerik.Reporting.TextBox

    Private WithEvents TextBox512 As Telerik.Reporting.TextBox

    Private WithEvents TextBox513 As Telerik.Reporting.TextBox

    Private WithEvents TextBox514 As Telerik.Reporting.TextBox

    Private WithEvents TextBox515 As Telerik.Reporting.TextBox

    Private WithEvents TextBox516 As Telerik.Reporting.TextBox

    Private WithEvents TextBox517 As Telerik.Reporting.TextBox

    Private WithEvents TextBox518 As Telerik.Reporting.TextBox

    Private WithEvents TextBox519 As Telerik.Reporting.TextBox

    Private WithEvents TextBox520 As Telerik.Reporting.TextBox

    Private WithEvents TextBox521 As Telerik.Reporting.TextBox

    Private WithEvents TextBox522 As Telerik.Reporting.TextBox

    Private WithEvents TextBox523 As Telerik.Reporting.TextBox

    Private WithEvents TextBox524 As Telerik.Reporting.TextBox

    Private WithEvents TextBox525 As Telerik.Reporting.TextBox

    Private WithEvents TextBox526 As Telerik.Reporting.TextBox

    Private WithEvents TextBox527 As Telerik.Reporting.TextBox

    Private WithEvents TextBox528 As Telerik.Reporting.TextBox

    Private WithEvents TextBox529 As Telerik.Reporting.TextBox

    Private WithEvents TextBox530 As Telerik.Reporting.TextBox

    Private WithEvents TextBox531 As Telerik.Reporting.TextBox

    Private WithEvents TextBox532 As Telerik.Reporting.TextBox

    Private WithEvents TextBox533 As Telerik.Reporting.TextBox

    Private WithEvents TextBox534 As Telerik.Reporting.TextBox

    Private WithEvents TextBox535 As Telerik.Reporting.TextBox

    Private WithEvents TextBox536 As Telerik.Reporting.TextBox

    Private WithEvents TextBox537 As Telerik.Reporting.TextBox

    Private WithEvents TextBox538 As Telerik.Reporting.TextBox

    Private WithEvents TextBox539 As Telerik.Reporting.TextBox

    Private WithEvents TextBox540 As Telerik.Reporting.TextBox

    Private WithEvents TextBox541 As Telerik.Reporting.TextBox

    Private WithEvents TextBox542 As Telerik.Reporting.TextBox

    Private WithEvents TextBox543 As Telerik.Reporting.TextBox

    Private WithEvents TextBox544 As Telerik.Reporting.TextBox

    Private WithEvents TextBox545 As Telerik.Reporting.TextBox
End Class
End Namespace
