' Declares part of a Telerik report class, holding a constant string and a private Formula field.
Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

#Region "Constants"
    Friend Const EMPTY_VALUE As String = "--"
#End Region

#Region "Variables"
    Private Source As Formula
#End Region

End Class
End Namespace
