Partial Public Class P37
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Partial Public Class Dados

            Public Property SegundoPeriodo8 As Double
            Public Property SegundoPeriodo9 As Double
            Public Property SegundoPeriodo10 As Double

            Public Property TerceiroPeriodo1 As Double
            Public Property TerceiroPeriodo2 As Double
            Public Property TerceiroPeriodo3 As Double
            Public Property TerceiroPeriodo4 As Double
            Public Property TerceiroPeriodo5 As Double
            Public Property TerceiroPeriodo6 As Double
            Public Property TerceiroPeriodo7 As Double
            Public Property TerceiroPeriodo8 As Double
            Public Property TerceiroPeriodo9 As Double
            Public Property TerceiroPeriodo10 As Double

            Public Property QuartoPeriodo1 As Double
            Public Property QuartoPeriodo2 As Double
            Public Property QuartoPeriodo3 As Double
            Public Property QuartoPeriodo4 As Double
            Public Property QuartoPeriodo5 As Double
            Public Property QuartoPeriodo6 As Double
            Public Property QuartoPeriodo7 As Double
            Public Property QuartoPeriodo8 As Double
            Public Property QuartoPeriodo9 As Double
            Public Property QuartoPeriodo10 As Double

            Public Property Total1 As Double
            Public Property Total2 As Double
            Public Property Total3 As Double
            Public Property Total4 As Double
            Public Property Total5 As Double
            Public Property Total6 As Double
            Public Property Total7 As Double
            Public Property Total8 As Double
            Public Property Total9 As Double
            Public Property Total10 As Double

            Public Property T_Faltas_1P As Double
            Public Property T_Faltas_2P As Double
            Public Property T_Faltas_3P As Double
            Public Property T_Faltas_4P As Double
            Public Property Total As Double

            Public Property NumProcesso As Integer

        End Class
    End Class

End Class
