Namespace Relatorios.Alunos
Partial Public Class AN27CR
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Source is Private and not WithEvents, unlike the controls above: only code in this class can
    ''' reach it, and no Handles clause can bind to its events.
    ''' </summary>
    Private Source As Relatorios.Alunos.AN27.Formula

End Class
End Namespace
