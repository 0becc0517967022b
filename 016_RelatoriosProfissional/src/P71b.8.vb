Partial Public Class P71b
    Inherits Telerik.Reporting.Report


    Partial Public Class Formula
        ''' <summary>
        ''' Every property in this class follows the same pattern: one FJSM_ field summed over all
        ''' rows of ListaDados, with a missing value counted as zero. To add a new total, copy this
        ''' getter and change only the field name.
        ''' </summary>
        Public ReadOnly Property MC_15() As Int32
            Get
                ' c is typed as Integer from the literal 0, so the total is kept as Int32 to match
                ' the property type.
                Dim c = 0
                ' The lambda changes the local c through the closure, so the sum made inside
                ' ForEach is the value returned below. If(x, 0) counts a missing value as zero.
                ' For example, rows holding 3, Nothing and 5 give 8. A Nothing row in the list
                ' throws here.
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_15, 0))
                ' An empty list returns 0. The getter walks the whole list again on every read and
                ' keeps nothing, so each read shows the list as it is at that moment.
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_16() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_16, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_17() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_17, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_18() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_18, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_19() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_19, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_20() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_20, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_21() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_21, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_22() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_22, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_23() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_23, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_24() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MC_24, 0))
                Return c
            End Get
        End Property
        ''' <summary>
        ''' The MR_ series follows the MC_ pattern exactly. Only the FJSM_MR_ field that is summed
        ''' changes.
        ''' </summary>
        Public ReadOnly Property MR_1() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_1, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_2() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_2, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_3() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_3, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_4() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_4, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_5() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_5, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_6() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_6, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_7() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_7, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_8() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_8, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_9() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_9, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_10() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_10, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_11() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_11, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_12() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_12, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_13() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_13, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_14() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_14, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_15() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_15, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_16() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_16, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_17() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_17, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_18() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_18, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_19() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_19, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_20() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_20, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_21() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_21, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_22() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_22, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_23() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_23, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_24() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_MR_24, 0))
                Return c
            End Get
        End Property
        ''' <summary>
        ''' The T_ totals use the same summing as the MC_ and MR_ totals. Each one reads a separate
        ''' stored field on every row.
        ''' </summary>
        Public ReadOnly Property T_FJ() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_T_FJ, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property T_FI() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_T_FI, 0))
                Return c
            End Get
        End Property
        Public ReadOnly Property T_FT() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_T_FT, 0))
                Return c
            End Get
        End Property
        ''' <summary>
        ''' This total comes from the row's own FJSM_T_MC field. It is not the sum of the MC_
        ''' properties above, so changing those does not change this figure.
        ''' </summary>
        Public ReadOnly Property T_MC() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_T_MC, 0))
                Return c
            End Get
        End Property
        ''' <summary>
        ''' This total comes from the row's own FJSM_T_MR field. It is not built from the MR_
        ''' properties above.
        ''' </summary>
        Public ReadOnly Property T_MR() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += If(a.FJSM_T_MR, 0))
                Return c
            End Get
        End Property
        ''' <summary>
        ''' This list is never assigned inside the class, so it starts as Nothing. It must be set
        ''' before any total is read, because every getter calls ForEach on it and would throw on
        ''' Nothing.
        ''' </summary>
        Public Property ListaDados As System.Collections.Generic.List(Of Dados)
    End Class

End Class
