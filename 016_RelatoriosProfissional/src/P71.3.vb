' Defines string-only holder types nested in the P71 Telerik report, plus a Formula class that
' turns a list of Dados items into per-column counts. Each ReadOnly FJ_n or FI_n property walks
' ListaDados five times, once for each of the members MatrizAula1 to MatrizAula5. It adds one for
' every DiscN value that holds at least one character. Counts are never stored: every read
' recomputes from the list's current contents, so the list must be filled before the properties
' are read. FI_1 to FI_10 run the same loops as FJ_1 to FJ_10, so FI_n and FJ_n return equal
' values for n up to 10.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Partial Public Class P71
    Inherits Telerik.Reporting.Report

#Region "D"

    Partial Public Class Tempo
        ''' <summary>
        ''' Numbered string slots running from 3 to 30. As auto-implemented properties, each starts
        ''' as Nothing until assigned, and none of the counting code in Formula reads them.
        ''' </summary>
        Property TTempos_3 As String
        Property TTempos_4 As String
        Property TTempos_5 As String
        Property TTempos_6 As String
        Property TTempos_7 As String
        Property TTempos_8 As String
        Property TTempos_9 As String
        Property TTempos_10 As String
        Property TTempos_11 As String
        Property TTempos_12 As String
        Property TTempos_13 As String
        Property TTempos_14 As String
        Property TTempos_15 As String
        Property TTempos_16 As String
        Property TTempos_17 As String
        Property TTempos_18 As String
        Property TTempos_19 As String
        Property TTempos_20 As String
        Property TTempos_21 As String
        Property TTempos_22 As String
        Property TTempos_23 As String
        Property TTempos_24 As String
        Property TTempos_25 As String
        Property TTempos_26 As String
        Property TTempos_27 As String
        Property TTempos_28 As String
        Property TTempos_29 As String
        Property TTempos_30 As String
    End Class

    ''' <summary>
    ''' Thirty numbered string columns. The Formula getters read members named Disc1 to Disc30
    ''' through MatrizAula1 to MatrizAula5, and the number in a getter's name selects which DiscN it
    ''' tests.
    ''' </summary>
    Public Class NomeDisciplina
        ''' <summary>
        ''' Starts as Nothing. The comparison Nothing &gt; "" evaluates to False because Visual
        ''' Basic string comparison treats Nothing as the empty string, so an unset column adds
        ''' nothing to a count.
        ''' </summary>
        Property Disc1 As String
        Property Disc2 As String
        Property Disc3 As String
        Property Disc4 As String
        Property Disc5 As String
        Property Disc6 As String
        Property Disc7 As String
        Property Disc8 As String
        Property Disc9 As String
        Property Disc10 As String
        Property Disc11 As String
        Property Disc12 As String
        Property Disc13 As String
        Property Disc14 As String
        Property Disc15 As String
        Property Disc16 As String
        Property Disc17 As String
        Property Disc18 As String
        Property Disc19 As String
        Property Disc20 As String
        Property Disc21 As String
        Property Disc22 As String
        Property Disc23 As String
        Property Disc24 As String
        Property Disc25 As String
        Property Disc26 As String
        Property Disc27 As String
        Property Disc28 As String
        Property Disc29 As String
        Property Disc30 As String
    End Class

    ''' <summary>
    ''' Seven independent string properties with no logic. None of the counting code in Formula
    ''' reads them, so changing them has no effect on any FJ_n or FI_n result.
    ''' </summary>
    Public Class Construtor
        Property AnoLetivo As String
        Property NomeCurso As String
        Property AnoInicioFim As String
        Property NomeTurma As String
        Property DataDeXaY As String
        Property NomeMod As String
        Property Titulo_FI As String
    End Class


#End Region

    Partial Public Class Formula

        ''' <summary>
        ''' The New initializer gives each Formula an empty list, so reading any count before adding
        ''' items returns 0 instead of failing. The setter is public; assigning Nothing makes every
        ''' getter throw NullReferenceException at its first ForEach. Items are read at the moment a
        ''' count is requested, so items added or changed later show up on the next read.
        ''' </summary>
        Property ListaDados As New List(Of Dados)

#Region "FJ"


        ''' <summary>
        ''' For each item, counts how many of its five MatrizAula members have a non-empty Disc1,
        ''' then sums over all items. Example: item A has only MatrizAula1.Disc1 = "X" and item B
        ''' has all five set, giving 1 + 5 = 6. Every item's MatrizAula1 to MatrizAula5 must be
        ''' non-Nothing, or reading .Disc1 throws NullReferenceException.
        ''' </summary>
        ReadOnly Property FJ_1 As Int32
            Get
                ' Visual Basic lifts this local into a closure shared with the Sub lambdas below,
                ' so each += inside a lambda updates this same variable. The value returned is the
                ' sum after all five passes.
                Dim Total As Int32 = 0
                ' Any string with at least one character compares greater than "" under both
                ' Option Compare Binary and Text. So "0" or a single space counts as 1, while ""
                ' and Nothing count as 0.
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc1 > "", 1, 0))
                ' The five passes are independent and their order does not change the total.
                ' Across them, one item contributes between 0 and 5.
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc1 > "", 1, 0))


                ' The result can be at most five times ListaDados.Count; for example, 40 items
                ' give a maximum of 200.
                Return Total
            End Get
        End Property


        ''' <summary>
        ''' Same counting over Disc2. Example: the first item has Disc2 set in MatrizAula2 and
        ''' MatrizAula4, and the second item only in MatrizAula5, giving 3.
        ''' </summary>
        ReadOnly Property FJ_2 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc2 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc3 values. With an empty ListaDados, each ForEach runs zero
        ''' iterations and the result is 0.
        ''' </summary>
        ReadOnly Property FJ_3 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc3 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc4 values. One item whose five Disc4 values are all Nothing adds 0,
        ''' the same as if it were absent.
        ''' </summary>
        ReadOnly Property FJ_4 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc4 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc5 values. Only emptiness is tested, so Disc5 = " " in MatrizAula1
        ''' alone yields 1.
        ''' </summary>
        ReadOnly Property FJ_5 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc5 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc6 values with no de-duplication. "A" in both MatrizAula1 and
        ''' MatrizAula2 of one item gives 2.
        ''' </summary>
        ReadOnly Property FJ_6 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc6 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc7 values. If the same Dados instance appears twice in ListaDados,
        ''' its matches are added twice.
        ''' </summary>
        ReadOnly Property FJ_7 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc7 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc8 values. Each read costs five full passes, which is 5 × Count
        ''' lambda calls, because nothing is cached between reads.
        ''' </summary>
        ReadOnly Property FJ_8 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc8 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc9 values. Example: three items, each with Disc9 set only in
        ''' MatrizAula3, give 3.
        ''' </summary>
        ReadOnly Property FJ_9 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc9 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc10 values. Values in other DiscN columns of the same MatrizAula
        ''' member do not affect this total.
        ''' </summary>
        ReadOnly Property FJ_10 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc10 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc11 values. Example: four items, each with Disc11 set in MatrizAula1
        ''' and MatrizAula2, give 8.
        ''' </summary>
        ReadOnly Property FJ_11 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc11 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc11 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc11 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc11 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc11 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc12 values. The list must not change while this runs, because
        ''' List(Of T).ForEach throws InvalidOperationException if the list is modified during the
        ''' iteration.
        ''' </summary>
        ReadOnly Property FJ_12 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc12 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc12 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc12 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc12 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc12 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc13 values. Example: the first item has Disc13 = "a" in all five
        ''' members and the second in none, giving 5.
        ''' </summary>
        ReadOnly Property FJ_13 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc13 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc13 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc13 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc13 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc13 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc14 values. The content is never inspected, so "0" or "-" counts the
        ''' same as any other text.
        ''' </summary>
        ReadOnly Property FJ_14 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc14 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc14 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc14 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc14 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc14 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc15 values. Example: two items, each with Disc15 in MatrizAula1,
        ''' MatrizAula2 and MatrizAula5, give 6.
        ''' </summary>
        ReadOnly Property FJ_15 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc15 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc15 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc15 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc15 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc15 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc16 values. An item whose MatrizAula4 is Nothing makes the fourth
        ''' pass throw, and the getter returns no value.
        ''' </summary>
        ReadOnly Property FJ_16 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc16 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc16 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc16 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc16 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc16 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc17 values. Example: five items, each with Disc17 in MatrizAula5
        ''' only, give 5.
        ''' </summary>
        ReadOnly Property FJ_17 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc17 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc17 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc17 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc17 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc17 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc18 values. The result does not depend on item order in ListaDados,
        ''' only on which members hold text.
        ''' </summary>
        ReadOnly Property FJ_18 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc18 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc18 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc18 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc18 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc18 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc19 values. Example: with 10 items and every Disc19 filled, the
        ''' maximum 5 × 10 = 50 is reached.
        ''' </summary>
        ReadOnly Property FJ_19 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc19 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc19 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc19 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc19 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc19 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc20 values. Clearing a value to "" or Nothing lowers the next read
        ''' by one for each cleared member.
        ''' </summary>
        ReadOnly Property FJ_20 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc20 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc20 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc20 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc20 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc20 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc21 values. Example: one item with Disc21 in MatrizAula2 and
        ''' MatrizAula3 and one item with it in MatrizAula2 give 3.
        ''' </summary>
        ReadOnly Property FJ_21 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc21 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc21 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc21 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc21 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc21 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc22 values. Each ForEach line tests a single member number, so the
        ''' Nth pass only sees MatrizAulaN.
        ''' </summary>
        ReadOnly Property FJ_22 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc22 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc22 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc22 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc22 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc22 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc23 values. Example: three items with two matching members each give
        ''' 6.
        ''' </summary>
        ReadOnly Property FJ_23 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc23 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc23 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc23 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc23 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc23 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc24 values. A value longer than one character still adds exactly
        ''' one, since only the &gt; "" test matters.
        ''' </summary>
        ReadOnly Property FJ_24 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc24 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc24 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc24 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc24 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc24 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc25 values. Example: Disc25 set in MatrizAula4 of seven items gives
        ''' 7.
        ''' </summary>
        ReadOnly Property FJ_25 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc25 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc25 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc25 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc25 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc25 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc26 values. Any one item can raise this total by at most 5, one for
        ''' each MatrizAula member.
        ''' </summary>
        ReadOnly Property FJ_26 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc26 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc26 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc26 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc26 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc26 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc27 values. Example: two items fully filled plus one item with a
        ''' single value give 5 + 5 + 1 = 11.
        ''' </summary>
        ReadOnly Property FJ_27 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc27 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc27 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc27 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc27 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc27 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc28 values. A space-only value counts, so trimming text before
        ''' assigning it changes the total.
        ''' </summary>
        ReadOnly Property FJ_28 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc28 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc28 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc28 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc28 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc28 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc29 values. Example: items with 1, 0 and 4 matching members give 5.
        ''' </summary>
        ReadOnly Property FJ_29 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc29 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc29 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc29 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc29 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc29 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Counts non-empty Disc30, the highest numbered column that NomeDisciplina declares.
        ''' Example: one item with all five members filled gives 5.
        ''' </summary>
        ReadOnly Property FJ_30 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc30 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc30 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc30 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc30 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc30 > "", 1, 0))
                Return Total
            End Get
        End Property


#End Region

#Region "FI"

        ''' <summary>
        ''' Runs the same five passes over Disc1 as FJ_1, so the two always return equal values for
        ''' the same list state.
        ''' </summary>
        ReadOnly Property FI_1 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc1 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc1 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_2 over Disc2. Example: Disc2 filled in MatrizAula1 of six items
        ''' gives 6 here and in FJ_2.
        ''' </summary>
        ReadOnly Property FI_2 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc2 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc2 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_3 over Disc3. With an empty list, both return 0.
        ''' </summary>
        ReadOnly Property FI_3 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc3 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc3 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_4 over Disc4. Example: one item with Disc4 in MatrizAula2 and
        ''' MatrizAula5 gives 2.
        ''' </summary>
        ReadOnly Property FI_4 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc4 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc4 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_5 over Disc5. A Nothing MatrizAula member throws
        ''' NullReferenceException here just as it does there.
        ''' </summary>
        ReadOnly Property FI_5 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc5 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc5 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_6 over Disc6. Example: three items, each with Disc6 in all five
        ''' members, give 15.
        ''' </summary>
        ReadOnly Property FI_6 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc6 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc6 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_7 over Disc7. A change to either getter's test would make the two
        ''' values differ.
        ''' </summary>
        ReadOnly Property FI_7 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc7 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc7 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_8 over Disc8. Example: values "x", "" and Nothing across three
        ''' members of one item give 1.
        ''' </summary>
        ReadOnly Property FI_8 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc8 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc8 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_9 over Disc9. Each read recomputes from the current contents of
        ''' ListaDados.
        ''' </summary>
        ReadOnly Property FI_9 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc9 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc9 > "", 1, 0))
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Identical loops to FJ_10 over Disc10, the last FI getter. Example: two items, each with
        ''' Disc10 in MatrizAula3 and MatrizAula4, give 4.
        ''' </summary>
        ReadOnly Property FI_10 As Int32
            Get
                Dim Total As Int32 = 0
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula1.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula2.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula3.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula4.Disc10 > "", 1, 0))
                ListaDados.ForEach(Sub(aula) Total += If(aula.MatrizAula5.Disc10 > "", 1, 0))
                Return Total
            End Get
        End Property

#End Region

    End Class

End Class
