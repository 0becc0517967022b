''' <summary>
''' Plain record of eight String properties, so counts such as NumPessoas hold text and need parsing
''' before arithmetic.
''' </summary>
Public Class PessoalDocenteNaoDocente
Property NumPessoas As String
Property Quadro As String
Property QZP As String
Property Contratado As String
Property AguardarAposentacao As String
Property PessoalNoutraSituacao As String
Property TotalPessoasAbonadas As String
Property AtivosNaoAbonados As String
End Class
