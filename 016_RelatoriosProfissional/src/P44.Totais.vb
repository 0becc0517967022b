Partial Public Class P44

    Partial Public Class Formula

        ' Totals of the class rows, read by the "Totais" line (Fields.FJ1 ... Fields.FT22).
        Public ReadOnly Property FJ1 As Integer
            Get
                ' Each read walks every row again and adds their FJ1; nothing is cached, so rows
                ' changed after binding show in the next read. Rows with FJ1 of 2, 0 and 3 give 5.
                Return ListaDados.Sum(Function(x) x.FJ1)
            End Get
        End Property
        ''' <summary>
        ''' FI1 follows the same rule as FJ1, but over the rows' FI1 member; an empty row set gives
        ''' 0, not Nothing.
        ''' </summary>
        Public ReadOnly Property FI1 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI1)
            End Get
        End Property
        ''' <summary>
        ''' FT1 is summed from the rows' own FT1 values and is not worked out from FJ1 and FI1 here,
        ''' so it equals their sum only when every row's FT1 does.
        ''' </summary>
        Public ReadOnly Property FT1 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT1)
            End Get
        End Property
        ''' <summary>
        ''' Slot 2 repeats slot 1's three totals; each getter must name the row member of its own
        ''' name and slot, or the Totais cell shows another column's total.
        ''' </summary>
        Public ReadOnly Property FJ2 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ2)
            End Get
        End Property
        Public ReadOnly Property FI2 As Integer
            Get
                ' Negative row values are added as they are: rows with FI2 of 4 and -1 give 3.
                Return ListaDados.Sum(Function(x) x.FI2)
            End Get
        End Property
        Public ReadOnly Property FT2 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT2)
            End Get
        End Property
        ''' <summary>
        ''' The three getters of a slot are independent, so reading FT3 does not compute FJ3 or FI3
        ''' first, and their order in this file affects nothing.
        ''' </summary>
        Public ReadOnly Property FJ3 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ3)
            End Get
        End Property
        Public ReadOnly Property FI3 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI3)
            End Get
        End Property
        Public ReadOnly Property FT3 As Integer
            Get
                ' Enumerable.Sum over Integer values is checked, so a total past Integer.MaxValue
                ' throws OverflowException instead of wrapping, for example with two rows of
                ' 2,000,000,000.
                Return ListaDados.Sum(Function(x) x.FT3)
            End Get
        End Property
        Public ReadOnly Property FJ4 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ4)
            End Get
        End Property
        Public ReadOnly Property FI4 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI4)
            End Get
        End Property
        ''' <summary>
        ''' If ListaDados is Nothing when this field is read, Sum throws ArgumentNullException at
        ''' that read.
        ''' </summary>
        Public ReadOnly Property FT4 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT4)
            End Get
        End Property
        Public ReadOnly Property FJ5 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ5)
            End Get
        End Property
        Public ReadOnly Property FI5 As Integer
            Get
                ' A Nothing element among the rows makes the selector throw
                ' NullReferenceException, since x.FI5 is read on each element without a check.
                Return ListaDados.Sum(Function(x) x.FI5)
            End Get
        End Property
        Public ReadOnly Property FT5 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT5)
            End Get
        End Property
        ''' <summary>
        ''' Row order does not change any total, so sorting the rows for display leaves the Totais
        ''' line the same.
        ''' </summary>
        Public ReadOnly Property FJ6 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ6)
            End Get
        End Property
        Public ReadOnly Property FI6 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI6)
            End Get
        End Property
        Public ReadOnly Property FT6 As Integer
            Get
                ' Reading all 66 totals walks the row set 66 times; for 30 rows that is 1,980
                ' member reads, repeated on each full read of the line.
                Return ListaDados.Sum(Function(x) x.FT6)
            End Get
        End Property
        Public ReadOnly Property FJ7 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ7)
            End Get
        End Property
        Public ReadOnly Property FI7 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI7)
            End Get
        End Property
        Public ReadOnly Property FT7 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT7)
            End Get
        End Property
        ''' <summary>
        ''' From slot 8 to 22 the pattern is unchanged; adding a slot 23 means a new FJ23, FI23 and
        ''' FT23 trio here, reading the rows' members of the same names.
        ''' </summary>
        Public ReadOnly Property FJ8 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ8)
            End Get
        End Property
        Public ReadOnly Property FI8 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI8)
            End Get
        End Property
        Public ReadOnly Property FT8 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT8)
            End Get
        End Property
        ''' <summary>
        ''' Because the properties are ReadOnly, the Totais values cannot be set directly; the only
        ''' way to change FJ9 is through the rows' FJ9 values.
        ''' </summary>
        Public ReadOnly Property FJ9 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ9)
            End Get
        End Property
        Public ReadOnly Property FI9 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI9)
            End Get
        End Property
        Public ReadOnly Property FT9 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT9)
            End Get
        End Property
        ''' <summary>
        ''' Two-digit slots follow the same naming, so FJ10 reads x.FJ10 and not x.FJ1; a mismatch
        ''' still compiles if the wrong member exists.
        ''' </summary>
        Public ReadOnly Property FJ10 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ10)
            End Get
        End Property
        Public ReadOnly Property FI10 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI10)
            End Get
        End Property
        Public ReadOnly Property FT10 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT10)
            End Get
        End Property
        ''' <summary>
        ''' Each total takes all rows in ListaDados with no filter, so a row meant to be left out of
        ''' the totals must be removed from it first.
        ''' </summary>
        Public ReadOnly Property FJ11 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ11)
            End Get
        End Property
        Public ReadOnly Property FI11 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI11)
            End Get
        End Property
        Public ReadOnly Property FT11 As Integer
            Get
                ' With a single row, each total equals that row's own value, for example an FT11
                ' of 7 gives 7.
                Return ListaDados.Sum(Function(x) x.FT11)
            End Get
        End Property
        Public ReadOnly Property FJ12 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ12)
            End Get
        End Property
        Public ReadOnly Property FI12 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI12)
            End Get
        End Property
        Public ReadOnly Property FT12 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT12)
            End Get
        End Property
        Public ReadOnly Property FJ13 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ13)
            End Get
        End Property
        Public ReadOnly Property FI13 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI13)
            End Get
        End Property
        Public ReadOnly Property FT13 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT13)
            End Get
        End Property
        ''' <summary>
        ''' A slot whose rows all hold 0 yields a total of 0, the same as an empty row set, so the
        ''' two cases look alike on the Totais line.
        ''' </summary>
        Public ReadOnly Property FJ14 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ14)
            End Get
        End Property
        Public ReadOnly Property FI14 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI14)
            End Get
        End Property
        Public ReadOnly Property FT14 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT14)
            End Get
        End Property
        ''' <summary>
        ''' Slot 15 is summed the same way as the earlier ones; the number of slots, 22, is fixed by
        ''' these properties and not by the row data.
        ''' </summary>
        Public ReadOnly Property FJ15 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ15)
            End Get
        End Property
        Public ReadOnly Property FI15 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI15)
            End Get
        End Property
        Public ReadOnly Property FT15 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT15)
            End Get
        End Property
        Public ReadOnly Property FJ16 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ16)
            End Get
        End Property
        Public ReadOnly Property FI16 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI16)
            End Get
        End Property
        Public ReadOnly Property FT16 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT16)
            End Get
        End Property
        Public ReadOnly Property FJ17 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ17)
            End Get
        End Property
        Public ReadOnly Property FI17 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI17)
            End Get
        End Property
        Public ReadOnly Property FT17 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT17)
            End Get
        End Property
        ''' <summary>
        ''' Sums are exact integers, so unlike a Double total there is no rounding: rows of 1, 1 and
        ''' 1 give exactly 3.
        ''' </summary>
        Public ReadOnly Property FJ18 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ18)
            End Get
        End Property
        Public ReadOnly Property FI18 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI18)
            End Get
        End Property
        Public ReadOnly Property FT18 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT18)
            End Get
        End Property
        Public ReadOnly Property FJ19 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ19)
            End Get
        End Property
        Public ReadOnly Property FI19 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI19)
            End Get
        End Property
        Public ReadOnly Property FT19 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT19)
            End Get
        End Property
        Public ReadOnly Property FJ20 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ20)
            End Get
        End Property
        Public ReadOnly Property FI20 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI20)
            End Get
        End Property
        Public ReadOnly Property FT20 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT20)
            End Get
        End Property
        ''' <summary>
        ''' Slots 21 and 22 close the set of 66 totals, three for each slot.
        ''' </summary>
        Public ReadOnly Property FJ21 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ21)
            End Get
        End Property
        Public ReadOnly Property FI21 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI21)
            End Get
        End Property
        Public ReadOnly Property FT21 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT21)
            End Get
        End Property
        Public ReadOnly Property FJ22 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FJ22)
            End Get
        End Property
        Public ReadOnly Property FI22 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FI22)
            End Get
        End Property
        ''' <summary>
        ''' FT22, like every total here, reflects ListaDados as it stands at the moment of reading,
        ''' not as it was when the object was built.
        ''' </summary>
        Public ReadOnly Property FT22 As Integer
            Get
                Return ListaDados.Sum(Function(x) x.FT22)
            End Get
        End Property

    End Class

End Class
