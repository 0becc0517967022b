Partial Class P71
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula

        Public ReadOnly Property FI_11() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_11)
            End Get
        End Property

        Public ReadOnly Property FI_12() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_12)
            End Get
        End Property

        Public ReadOnly Property FI_13() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_13)
            End Get
        End Property

        Public ReadOnly Property FI_14() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_14)
            End Get
        End Property

        Public ReadOnly Property FI_15() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_15)
            End Get
        End Property

        Public ReadOnly Property FI_16() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_16)
            End Get
        End Property

        Public ReadOnly Property FI_17() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_17)
            End Get
        End Property

        Public ReadOnly Property FI_18() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_18)
            End Get
        End Property

        Public ReadOnly Property FI_19() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_19)
            End Get
        End Property

        Public ReadOnly Property FI_20() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_20)
            End Get
        End Property

        Public ReadOnly Property FI_21() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_21)
            End Get
        End Property

        Public ReadOnly Property FI_22() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_22)
            End Get
        End Property

        Public ReadOnly Property FI_23() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_23)
            End Get
        End Property

        Public ReadOnly Property FI_24() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_24)
            End Get
        End Property

        Public ReadOnly Property FI_25() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_25)
            End Get
        End Property

        Public ReadOnly Property FI_26() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_26)
            End Get
        End Property

        Public ReadOnly Property FI_27() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_27)
            End Get
        End Property

        Public ReadOnly Property FI_28() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_28)
            End Get
        End Property

        Public ReadOnly Property FI_29() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_29)
            End Get
        End Property

        Public ReadOnly Property FI_30() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_30)
            End Get
        End Property

        Public ReadOnly Property FT_1() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_1)
            End Get
        End Property

        Public ReadOnly Property FT_2() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_2)
            End Get
        End Property

        Public ReadOnly Property FT_3() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_3)
            End Get
        End Property

        Public ReadOnly Property FT_4() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_4)
            End Get
        End Property

        Public ReadOnly Property FT_5() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_5)
            End Get
        End Property

        Public ReadOnly Property FT_6() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_6)
            End Get
        End Property

        Public ReadOnly Property FT_7() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_7)
            End Get
        End Property

        Public ReadOnly Property FT_8() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_8)
            End Get
        End Property

        Public ReadOnly Property FT_9() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_9)
            End Get
        End Property

        Public ReadOnly Property FT_10() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_10)
            End Get
        End Property

        Public ReadOnly Property FT_11() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_11)
            End Get
        End Property

        Public ReadOnly Property FT_12() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_12)
            End Get
        End Property

        Public ReadOnly Property FT_13() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_13)
            End Get
        End Property

        Public ReadOnly Property FT_14() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_14)
            End Get
        End Property

        Public ReadOnly Property FT_15() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_15)
            End Get
        End Property

        Public ReadOnly Property FT_16() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_16)
            End Get
        End Property

        Public ReadOnly Property FT_17() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_17)
            End Get
        End Property

        Public ReadOnly Property FT_18() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_18)
            End Get
        End Property

        Public ReadOnly Property FT_19() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_19)
            End Get
        End Property

        Public ReadOnly Property FT_20() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_20)
            End Get
        End Property

        Public ReadOnly Property FT_21() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_21)
            End Get
        End Property

        Public ReadOnly Property FT_22() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_22)
            End Get
        End Property

        Public ReadOnly Property FT_23() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_23)
            End Get
        End Property

        Public ReadOnly Property FT_24() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_24)
            End Get
        End Property

        Public ReadOnly Property FT_25() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_25)
            End Get
        End Property

        Public ReadOnly Property FT_26() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_26)
            End Get
        End Property

        Public ReadOnly Property FT_27() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_27)
            End Get
        End Property

        Public ReadOnly Property FT_28() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_28)
            End Get
        End Property

        Public ReadOnly Property FT_29() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_29)
            End Get
        End Property

        Public ReadOnly Property FT_30() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT_30)
            End Get
        End Property

        Public ReadOnly Property T_FJ() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ_1 + x.FJ_2 + x.FJ_3 + x.FJ_4 + x.FJ_5 + x.FJ_6 + x.FJ_7 + x.FJ_8 + x.FJ_9 + x.FJ_10 + x.FJ_11 + x.FJ_12 + x.FJ_13 + x.FJ_14 + x.FJ_15 + x.FJ_16 + x.FJ_17 + x.FJ_18 + x.FJ_19 + x.FJ_20 + x.FJ_21 + x.FJ_22 + x.FJ_23 + x.FJ_24 + x.FJ_25 + x.FJ_26 + x.FJ_27 + x.FJ_28 + x.FJ_29 + x.FJ_30)
            End Get
        End Property

        Public ReadOnly Property T_FI() As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI_1 + x.FI_2 + x.FI_3 + x.FI_4 + x.FI_5 + x.FI_6 + x.FI_7 + x.FI_8 + x.FI_9 + x.FI_10 + x.FI_11 + x.FI_12 + x.FI_13 + x.FI_14 + x.FI_15 + x.FI_16 + x.FI_17 + x.FI_18 + x.FI_19 + x.FI_20 + x.FI_21 + x.FI_22 + x.FI_23 + x.FI_24 + x.FI_25 + x.FI_26 + x.FI_27 + x.FI_28 + x.FI_29 + x.FI_30)
            End Get
        End Property

        Public ReadOnly Property T_FT() As Integer
            Get
                Return T_FJ + T_FI
            End Get
        End Property

    End Class
End Class
