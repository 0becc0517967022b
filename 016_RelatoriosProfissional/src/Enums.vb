' Nests the Organizacao enumeration in Enums; its four members take values 0 to 3 in declared
' order.
Imports MilaLia.Core.Extensions

Public Class Enums

    Public Enum Organizacao
        Classica
        Semestral
        Trimestral
        Anual
    End Enum

End Class
