' Declares a Telerik report that only code in its own assembly can construct.
Namespace Relatorios.Alunos
Partial Public Class SubAssinaturas_EE_DT
    Inherits Telerik.Reporting.Report

    Friend Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
