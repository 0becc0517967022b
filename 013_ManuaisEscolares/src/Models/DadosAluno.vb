' Plain data holder for one student: keys, name, an identity-document type id with one field per
' document kind, and the process number as text and integer.
Namespace Models
Public Class DadosAluno

    Public Property Pk_Aluno As Integer
    Public Property Nome As String
    Public Property Fk_Candidatura As Integer
    Public Property Id_TipoDocIdent As Integer
    Public Property Bi As String
    Public Property Cedula As String
    Public Property Passaporte As String
    Public Property OutroDocIdent As String
    Public Property NumeroProcesso As String
    Public Property NumeroProcessoInt As Integer

End Class
End Namespace
