Partial Public Class P73

    Partial Public Class Formula

        ' The hours and lessons of the other months and the totals, read by the rows and the totals
        ' line through PreencheVazioSeZero and PreencheVazioSeZeroSemCasasDecimais.
        Public Property H2 As Double
        Public Property T3 As Double
        Public Property H3 As Double
        Public Property T4 As Double
        Public Property H4 As Double
        Public Property T5 As Double
        Public Property H5 As Double
        Public Property T6 As Double
        Public Property H6 As Double
        Public Property T7 As Double
        Public Property H7 As Double
        Public Property T8 As Double
        Public Property H8 As Double
        Public Property T9 As Double
        Public Property H9 As Double
        Public Property T10 As Double
        Public Property H10 As Double
        Public Property T11 As Double
        Public Property H11 As Double
        Public Property T12 As Double
        Public Property H12 As Double
        Public Property TRecuperadas As Double
        Public Property HRecuperadas As Double
        Public Property T_H As Double
        Public Property T_T As Double

    End Class

End Class
