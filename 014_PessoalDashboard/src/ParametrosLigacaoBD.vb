''' <summary>
''' Carries one connection string, which PessoalDashboard hands on to its expense control.
''' </summary>
Public Class ParametrosLigacaoBD
    Public Property cnnPessoal As String

    Public Sub New(ByVal cnnPessoal As String)
        Me.cnnPessoal = cnnPessoal
    End Sub
End Class
