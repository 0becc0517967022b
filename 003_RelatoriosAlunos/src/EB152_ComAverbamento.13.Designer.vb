Namespace Relatorios.Alunos
Partial Class EB152_ComAverbamento
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Inherits Object

        Public Property Campo30 As String
        Public Property Campo31 As String
        Public Property Campo32 As String
        Public Property Campo33 As String
        Public Property Campo34 As String
        Public Property Campo35 As String
        Public Property Campo36 As String
        Public Property Campo37 As String
        Public Property Campo38 As String
        Public Property Campo39 As String
        Public Property Campo40 As String
        Public Property Campo41 As String
        Public Property Campo42 As String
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
        Public Property ENota29 As Boolean
        Public Property ENota30 As Boolean
        Public Property ENota31 As Boolean
        Public Property ENota32 As Boolean
        Public Property ENota33 As Boolean
        Public Property ENota34 As Boolean
        Public Property ENota35 As Boolean
        Public Property ENota36 As Boolean
        Public Property ENota37 As Boolean
        Public Property ENota38 As Boolean
        Public Property ENota39 As Boolean
        Public Property ENota40 As Boolean
        Public Property ENota41 As Boolean
        Public Property ENota42 As Boolean
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property Averbamento As String
    End Class

End Class
End Namespace
