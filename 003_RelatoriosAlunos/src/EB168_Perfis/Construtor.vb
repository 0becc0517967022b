' Carries school header data and a report identifier as plain settable properties, which Formula
' inherits.
Namespace Relatorios.Alunos.EB168_Perfis
Public Class Construtor
    Public Sub New()
    End Sub

    Public Property NomeAgrupamento As String = Nothing
    Public Property TelfEscola As String = Nothing
    Public Property EmailEscola As String = Nothing
    ''' <summary>
    ''' Has no initializer, but as a reference type it also starts as Nothing.
    ''' </summary>
    Public Property FotoEscola As System.Drawing.Image
    Public Property FaxEscola As String = Nothing
    Public Property MoradaEscola As String = Nothing
    Public Property IDRelatorio As String = Nothing

End Class
End Namespace
