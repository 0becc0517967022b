' Holds the report values shared by every CEF009 record, text fields plus a footer image, which
' the record class inherits.
Imports System.Drawing

Namespace Relatorios.Alunos.CEF009
Public Class Construtor

    Public Sub New()
        ' Set in the constructor so every instance, subclasses included, starts tagged CEF009.
        IDRelatorio = "CEF009"
    End Sub

    Public Property IDRelatorio As String
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property NomeAluno As String
    Public Property NomeEmpresa As String
    Public Property ImagemRodape As Image

End Class
End Namespace
