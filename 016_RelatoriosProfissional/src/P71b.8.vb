' Builds column totals for report P71b through a nested Formula class whose read-only Int32
' properties each add up one field across the rows in ListaDados. Every getter starts a fresh
' accumulator at zero, walks the whole list with ForEach and returns the sum. No value is cached,
' so each read reflects the list as it stands at that moment. The properties share only ListaDados
' and never read one another, so they can be read in any order. The T_ totals come from their own
' row fields rather than from the MC_ or MR_ properties.
Partial Public Class P71b
    Inherits Telerik.Reporting.Report


    Partial Public Class Formula
        ''' <summary>
        ''' Every property in this class follows the same pattern: the Dados field of the same name
        ''' summed over all rows of ListaDados. To add a new total, copy this getter and change only
        ''' the field name.
        ''' </summary>
        Public ReadOnly Property MC_15() As Int32
            Get
                Dim c = 0
                ' The lambda changes the local c through the closure, so the sum made inside
                ' ForEach is the value returned below. For example, rows holding 3, 0 and 5 give 8.
                ' A Nothing row in the list throws here.
                ListaDados.ForEach(Sub(a) c += a.MC_15)
                ' Because c starts at 0, an empty ListaDados returns 0 rather than failing. A
                ' ListaDados that is Nothing instead throws at the ForEach call, before this line
                ' is reached.
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_16() As Int32
            Get
                ' Each read walks the full list again, so reading MC_16 in several places costs
                ' one pass over ListaDados per read.
                Dim c = 0
                ' The sum is kept in Int32. With Visual Basic's default overflow checking, a total
                ' past 2,147,483,647 throws OverflowException instead of wrapping round to a
                ' negative number.
                ListaDados.ForEach(Sub(a) c += a.MC_16)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_17() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MC_17)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_18() As Int32
            Get
                Dim c = 0
                ' Rows whose MC_18 is 0 add nothing. A zero total can therefore mean either an
                ' empty list or rows that all hold 0.
                ListaDados.ForEach(Sub(a) c += a.MC_18)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_19() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MC_19)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_20() As Int32
            Get
                Dim c = 0
                ' Rows are added in list order, but addition does not depend on order, so
                ' reordering ListaDados leaves MC_20 unchanged.
                ListaDados.ForEach(Sub(a) c += a.MC_20)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_21() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MC_21)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_22() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MC_22)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_23() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MC_23)
                Return c
            End Get
        End Property
        Public ReadOnly Property MC_24() As Int32
            Get
                Dim c = 0
                ' Negative field values lower the total. For example, rows of 10 and -4 give MC_24
                ' = 6.
                ListaDados.ForEach(Sub(a) c += a.MC_24)
                Return c
            End Get
        End Property
        ''' <summary>
        ''' The MR_ series follows the MC_ pattern exactly. Only the MR_ field that is summed
        ''' changes.
        ''' </summary>
        Public ReadOnly Property MR_1() As Int32
            Get
                Dim c = 0
                ' For example, rows with MR_1 values 2, 4 and 1 return 7. Each row's MR_1 is read
                ' once per call of this getter.
                ListaDados.ForEach(Sub(a) c += a.MR_1)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_2() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_2)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_3() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_3)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_4() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_4)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_5() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_5)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_6() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_6)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_7() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_7)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_8() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_8)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_9() As Int32
            Get
                Dim c = 0
                ' ListaDados is read when the property is called, not when Formula is built. Rows
                ' added between two reads of MR_9 are counted in the second read.
                ListaDados.ForEach(Sub(a) c += a.MR_9)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_10() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_10)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_11() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_11)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_12() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_12)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_13() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_13)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_14() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_14)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_15() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_15)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_16() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_16)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_17() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_17)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_18() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_18)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_19() As Int32
            Get
                Dim c = 0
                ' A row that is Nothing stops the whole sum with an exception, so no partial MR_19
                ' is ever returned.
                ListaDados.ForEach(Sub(a) c += a.MR_19)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_20() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_20)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_21() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_21)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_22() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_22)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_23() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_23)
                Return c
            End Get
        End Property
        Public ReadOnly Property MR_24() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.MR_24)
                Return c
            End Get
        End Property
        Public ReadOnly Property T_FJ() As Int32
            Get
                Dim c = 0
                ' T_FJ, T_FI and T_FT are each summed from their own row field. Changing one of
                ' these getters does not affect the other two.
                ListaDados.ForEach(Sub(a) c += a.T_FJ)
                Return c
            End Get
        End Property
        Public ReadOnly Property T_FI() As Int32
            Get
                Dim c = 0
                ListaDados.ForEach(Sub(a) c += a.T_FI)
                Return c
            End Get
        End Property
        Public ReadOnly Property T_FT() As Int32
            Get
                Dim c = 0
                ' T_FT is not computed as T_FJ plus T_FI. If rows hold T_FT values that differ
                ' from that sum, the three totals will not add up. For example, one row with 2, 3
                ' and 6 gives 2, 3 and 6.
                ListaDados.ForEach(Sub(a) c += a.T_FT)
                Return c
            End Get
        End Property
        ''' <summary>
        ''' This total comes from the row's own T_MC field. It is not the sum of the MC_
        ''' properties above, so changing those does not change this figure.
        ''' </summary>
        Public ReadOnly Property T_MC() As Int32
            Get
                Dim c = 0
                ' For example, rows with T_MC of 7 and 5 give 12, whatever their MC_15 to MC_24
                ' fields add up to.
                ListaDados.ForEach(Sub(a) c += a.T_MC)
                Return c
            End Get
        End Property
        ''' <summary>
        ''' This total comes from the row's own T_MR field. It is not built from the MR_
        ''' properties above.
        ''' </summary>
        Public ReadOnly Property T_MR() As Int32
            Get
                Dim c = 0
                ' Like every getter here, this one changes nothing outside itself. The lambda
                ' writes only the local c, so reading T_MR has no effect on ListaDados or on the
                ' other totals.
                ListaDados.ForEach(Sub(a) c += a.T_MR)
                Return c
            End Get
        End Property
    End Class

End Class
