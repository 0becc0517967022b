' Four string properties for P011, all Nothing until assigned.
Namespace P011
Public Class Formula
    Property ST_Disciplina As String
    Property ST_Conteudo As String
    Property Controle1 As String
    Property Controle2 As String
End Class
End Namespace
