' Three string properties for P092, each Nothing until assigned.
Namespace P092
Public Class Formula
    Property Tempo As String
    Property Disciplina As String
    Property Dia As String
End Class
End Namespace
