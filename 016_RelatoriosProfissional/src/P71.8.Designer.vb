Partial Class P71
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula

        Public ReadOnly Property FI_11() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q11_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_12() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q12_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_13() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q13_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_14() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q14_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_15() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q15_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_16() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q16_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_17() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q17_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_18() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q18_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_19() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q19_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_20() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q20_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_21() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q21_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_22() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q22_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_23() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q23_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_24() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q24_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_25() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q25_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_26() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q26_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_27() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q27_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_28() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q28_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_29() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q29_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FI_30() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q30_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property FT_1() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q1_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_2() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q2_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_3() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q3_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_4() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q4_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_5() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q5_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_6() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q6_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_7() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q7_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_8() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q8_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_9() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q9_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_10() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q10_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_11() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q11_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_12() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q12_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_13() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q13_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_14() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q14_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_15() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q15_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_16() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q16_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_17() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q17_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_18() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q18_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_19() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q19_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_20() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q20_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_21() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q21_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_22() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q22_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_23() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q23_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_24() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q24_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_25() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q25_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_26() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q26_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_27() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q27_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_28() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q28_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_29() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q29_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property FT_30() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q30_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property T_FJ() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q1_FREQ_T + x.Q2_FREQ_T + x.Q3_FREQ_T + x.Q4_FREQ_T + x.Q5_FREQ_T + x.Q6_FREQ_T + x.Q7_FREQ_T + x.Q8_FREQ_T + x.Q9_FREQ_T + x.Q10_FREQ_T + x.Q11_FREQ_T + x.Q12_FREQ_T + x.Q13_FREQ_T + x.Q14_FREQ_T + x.Q15_FREQ_T + x.Q16_FREQ_T + x.Q17_FREQ_T + x.Q18_FREQ_T + x.Q19_FREQ_T + x.Q20_FREQ_T + x.Q21_FREQ_T + x.Q22_FREQ_T + x.Q23_FREQ_T + x.Q24_FREQ_T + x.Q25_FREQ_T + x.Q26_FREQ_T + x.Q27_FREQ_T + x.Q28_FREQ_T + x.Q29_FREQ_T + x.Q30_FREQ_T)
            End Get
        End Property

        Public ReadOnly Property T_FI() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.Q1_FREQ_I + x.Q2_FREQ_I + x.Q3_FREQ_I + x.Q4_FREQ_I + x.Q5_FREQ_I + x.Q6_FREQ_I + x.Q7_FREQ_I + x.Q8_FREQ_I + x.Q9_FREQ_I + x.Q10_FREQ_I + x.Q11_FREQ_I + x.Q12_FREQ_I + x.Q13_FREQ_I + x.Q14_FREQ_I + x.Q15_FREQ_I + x.Q16_FREQ_I + x.Q17_FREQ_I + x.Q18_FREQ_I + x.Q19_FREQ_I + x.Q20_FREQ_I + x.Q21_FREQ_I + x.Q22_FREQ_I + x.Q23_FREQ_I + x.Q24_FREQ_I + x.Q25_FREQ_I + x.Q26_FREQ_I + x.Q27_FREQ_I + x.Q28_FREQ_I + x.Q29_FREQ_I + x.Q30_FREQ_I)
            End Get
        End Property

        Public ReadOnly Property T_FT() As Integer
            Get
                Return T_FJ + T_FI
            End Get
        End Property

    End Class
End Class
