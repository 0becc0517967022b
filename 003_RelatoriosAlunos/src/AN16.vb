Namespace Relatorios.Alunos
Partial Public Class AN16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It starts as Nothing
    ''' until the first assignment.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Declared with no initializer, so it is Nothing when the object is built until some code
    ''' assigns it. Any member that uses it must run after that assignment or it will throw
    ''' NullReferenceException.
    ''' </summary>
    Private Source As AN16.Formula

End Class
End Namespace
