Namespace Relatorios.Alunos
Partial Public Class EB202
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Source is Private and not declared WithEvents, so no Handles clause can attach to it and
    ''' only code inside this class can reach it. It holds Nothing until it is assigned, and reading
    ''' any member through it before then throws a NullReferenceException.
    ''' </summary>
    Private Source As EB031.Formula

End Class
End Namespace
