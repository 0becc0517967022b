' Holds settings with defaults: IDRelatorio starts as "SEC010", Transita and Transferencia as
' "Standard", and Observacoes as Nothing.
Namespace Relatorios.Alunos.SEC010
Public Class Construtor
    Public Property IDRelatorio As String = "SEC010"
    Public Property Observacoes As String
    Public Property Transita As String = "Standard"
    Public Property Transferencia As String = "Standard"
End Class
End Namespace
