Namespace Relatorios.Alunos
Partial Class EB232
    Inherits Telerik.Reporting.Report

    Friend WithEvents pnlParametro As Telerik.Reporting.Panel
    Friend WithEvents Panel_DT_Footer As Telerik.Reporting.Panel
    Friend WithEvents txtDtSig As Telerik.Reporting.TextBox
    Friend WithEvents txtDtData As Telerik.Reporting.TextBox
    Friend WithEvents Panel_EE_Footer As Telerik.Reporting.Panel
    Friend WithEvents txtEeSig As Telerik.Reporting.TextBox
    Friend WithEvents txtEeData As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents pnlS_1P As Telerik.Reporting.Panel
    Friend WithEvents pnlS_2P As Telerik.Reporting.Panel
    Friend WithEvents pnlS_3P As Telerik.Reporting.Panel
    Friend WithEvents pnlAvaliacao As Telerik.Reporting.Panel
    Friend WithEvents pnlFaltas As Telerik.Reporting.Panel
    Friend WithEvents pnlSeparadorSG As Telerik.Reporting.Panel
    Friend WithEvents pnlSG_1P As Telerik.Reporting.Panel
    Friend WithEvents pnlSG_2P As Telerik.Reporting.Panel
    Friend WithEvents pnlSG_3P As Telerik.Reporting.Panel
End Class
End Namespace
