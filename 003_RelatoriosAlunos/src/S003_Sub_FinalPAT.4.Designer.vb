Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalPAT
    Inherits Telerik.Reporting.Report

    #Region "Private..."

        Private WithEvents Table6 As Telerik.Reporting.Table
        Private WithEvents TextBox232 As Telerik.Reporting.TextBox
        Private WithEvents TextBox337 As Telerik.Reporting.TextBox
        Private WithEvents TextBox383 As Telerik.Reporting.TextBox
        Private WithEvents TextBox443 As Telerik.Reporting.TextBox
        Private WithEvents TextBox449 As Telerik.Reporting.TextBox
        Private WithEvents TextBox450 As Telerik.Reporting.TextBox
        Private WithEvents TextBox451 As Telerik.Reporting.TextBox
        Private WithEvents TextBox452 As Telerik.Reporting.TextBox
        Private WithEvents TextBox461 As Telerik.Reporting.TextBox
        Private WithEvents TextBox453 As Telerik.Reporting.TextBox
        Private WithEvents TextBox454 As Telerik.Reporting.TextBox
        Private WithEvents TextBox455 As Telerik.Reporting.TextBox
        Private WithEvents TextBox456 As Telerik.Reporting.TextBox
        Private WithEvents TextBox457 As Telerik.Reporting.TextBox
        Private WithEvents TextBox458 As Telerik.Reporting.TextBox
        Private WithEvents TextBox459 As Telerik.Reporting.TextBox
        Private WithEvents TextBox463 As Telerik.Reporting.TextBox
        Private WithEvents TextBox460 As Telerik.Reporting.TextBox

    #End Region

End Class
End Namespace
