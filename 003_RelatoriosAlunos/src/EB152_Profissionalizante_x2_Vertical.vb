' Declares part of a Telerik report class holding a private configuration object.
Namespace Relatorios.Alunos
Partial Public Class EB152_Profissionalizante
    Inherits Telerik.Reporting.Report

    Private ReportConfig As EB152_ComAverbamento.Configuracao
End Class
End Namespace
