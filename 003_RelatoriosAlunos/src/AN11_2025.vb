Namespace Relatorios.Alunos
Partial Public Class AN11_2025
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It holds Nothing until
    ''' it is first assigned.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' This field is per instance and Private, so only code in this class can reach it. It holds
    ''' Nothing until assigned, and any member access on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace
