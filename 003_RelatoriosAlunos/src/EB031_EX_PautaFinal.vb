Namespace Relatorios.Alunos
Partial Public Class EB031_EX_PautaFinal
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

#End Region

    ''' <summary>
    ''' Dim at class level in Visual Basic declares a Private field. It starts as Nothing.
    ''' Concatenating it with &amp; treats Nothing as an empty string, but calling a member on it,
    ''' such as Length or Trim, throws NullReferenceException until a value has been assigned.
    ''' </summary>
    Dim cabecalhoEx As String
    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Source is Private and holds Nothing until code in this class assigns it. Any member called
    ''' on it before then throws NullReferenceException.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace
