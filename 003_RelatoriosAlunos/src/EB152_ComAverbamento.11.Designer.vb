Namespace Relatorios.Alunos
Partial Public Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    Partial Public Class Modulo
        Public Property Modulo34 As String
        Public Property Modulo35 As String
        Public Property Modulo36 As String
        Public Property Modulo37 As String
        Public Property Modulo38 As String
        Public Property Modulo39 As String
        Public Property Modulo40 As String
        Public Property Modulo41 As String
        Public Property Modulo42 As String
    End Class

    Partial Public Class Nota
        Public Property Nota3 As String
        Public Property Nota4 As String
        Public Property Nota5 As String
        Public Property Nota6 As String
        Public Property Nota7 As String
        Public Property Nota8 As String
        Public Property Nota9 As String
        Public Property Nota10 As String
        Public Property Nota11 As String
        Public Property Nota12 As String
        Public Property Nota13 As String
        Public Property Nota14 As String
        Public Property Nota15 As String
        Public Property Nota16 As String
        Public Property Nota17 As String
        Public Property Nota18 As String
        Public Property Nota19 As String
        Public Property Nota20 As String
        Public Property Nota21 As String
        Public Property Nota22 As String
        Public Property Nota23 As String
        Public Property Nota24 As String
        Public Property Nota25 As String
        Public Property Nota26 As String
        Public Property Nota27 As String
        Public Property Nota28 As String
        Public Property Nota29 As String
        Public Property Nota30 As String
        Public Property Nota31 As String
        Public Property Nota32 As String
        Public Property Nota33 As String
        Public Property Nota34 As String
        Public Property Nota35 As String
        Public Property Nota36 As String
        Public Property Nota37 As String
        Public Property Nota38 As String
        Public Property Nota39 As String
        Public Property Nota40 As String
        Public Property Nota41 As String
        Public Property Nota42 As String
        Public Property ENota3 As Boolean

        Public Property ENota4 As Boolean

        Public Property ENota5 As Boolean

        Public Property ENota6 As Boolean

        Public Property ENota7 As Boolean

        Public Property ENota8 As Boolean

        Public Property ENota9 As Boolean

        Public Property ENota10 As Boolean

        Public Property ENota11 As Boolean

        Public Property ENota12 As Boolean

        Public Property ENota13 As Boolean

        Public Property ENota14 As Boolean

        Public Property ENota15 As Boolean

        Public Property ENota16 As Boolean

        Public Property ENota17 As Boolean

        Public Property ENota18 As Boolean

        Public Property ENota19 As Boolean

        Public Property ENota20 As Boolean

        Public Property ENota21 As Boolean

        Public Property ENota22 As Boolean

        Public Property ENota23 As Boolean

        Public Property ENota24 As Boolean

        Public Property ENota25 As Boolean

        Public Property ENota26 As Boolean

        Public Property ENota27 As Boolean

        Public Property ENota28 As Boolean
    End Class

End Class
End Namespace
