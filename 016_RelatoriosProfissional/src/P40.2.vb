' Declares plain data holders nested in the P40 report, plus one class that aggregates. NomeModulo
' and Construtor only carry settable values and have no logic. Formula keeps a list of Dados rows
' and turns it into per-column totals. Callers fill Formula.ListaDados with rows first. Every
' read-only total on Formula then walks that list again on each read, so totals always reflect the
' list's current contents and nothing is cached. Nothing here copies Formula totals into
' Construtor fields, so the two stay independent unless a caller copies them.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core
Imports MilaLia.Reporting

Partial Public Class P40
    Inherits Telerik.Reporting.Report

    Partial Public Class NomeModulo
        ''' <summary>
        ''' Twelve string slots numbered 3 to 14, each set independently and Nothing until assigned.
        ''' No member in this code fills or reads them.
        ''' </summary>
        Public Property Mod_3 As String

        Public Property Mod_4 As String

        Public Property Mod_5 As String

        Public Property Mod_6 As String

        Public Property Mod_7 As String

        Public Property Mod_8 As String

        Public Property Mod_9 As String

        Public Property Mod_10 As String

        Public Property Mod_11 As String

        Public Property Mod_12 As String

        Public Property Mod_13 As String

        Public Property Mod_14 As String
    End Class

    ''' <summary>
    ''' A flat record with no logic, where every property is a plain auto-property. Doubles start at
    ''' 0 and strings at Nothing until set. Total_T and Total_H are stored values and are not
    ''' recalculated from F_Horas_1 to F_Horas_14.
    ''' </summary>
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Disciplina As String
        Public Property NomeTurma As String

        ''' <summary>
        ''' These hour slots are numbered 1 to 14 without the M that Formula uses, so any code
        ''' mapping between the two has to match them index by index.
        ''' </summary>
        Public Property F_Horas_1 As Double
        Public Property F_Horas_2 As Double
        Public Property F_Horas_3 As Double
        Public Property F_Horas_4 As Double
        Public Property F_Horas_5 As Double
        Public Property F_Horas_6 As Double
        Public Property F_Horas_7 As Double
        Public Property F_Horas_8 As Double
        Public Property F_Horas_9 As Double
        Public Property F_Horas_10 As Double
        Public Property F_Horas_11 As Double
        Public Property F_Horas_12 As Double
        Public Property F_Horas_13 As Double
        Public Property F_Horas_14 As Double

        Public Property Total_T As Double
        Public Property Total_H As Double

        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class

    Partial Public Class Formula
        Partial Public Class Dados
            ''' <summary>
            ''' One input row. Each F_Tempos_Mn and F_Horas_Mn value on a row is added into the
            ''' Formula property of the same name across all rows held in ListaDados.
            ''' </summary>
            Public Property Nome As String
            Public Property F_Tempos_M1 As Double
            Public Property F_Tempos_M2 As Double
            Public Property F_Tempos_M3 As Double
            Public Property F_Tempos_M4 As Double
            Public Property F_Tempos_M5 As Double
            Public Property F_Tempos_M6 As Double
            Public Property F_Tempos_M7 As Double
            Public Property F_Tempos_M8 As Double
            Public Property F_Tempos_M9 As Double
            Public Property F_Tempos_M10 As Double
            Public Property F_Tempos_M11 As Double
            Public Property F_Tempos_M12 As Double
            Public Property F_Tempos_M13 As Double
            Public Property F_Tempos_M14 As Double

            ''' <summary>
            ''' Formula reads F_Horas_M1 through F_Horas_M14 from each row, both in its per-column
            ''' sums and in Total_H, so every Dados row has to expose all fourteen.
            ''' </summary>
            Public Property F_Horas_M1 As Double
            Public Property F_Horas_M2 As Double
            Public Property F_Horas_M3 As Double
            Public Property F_Horas_M4 As Double
            Public Property F_Horas_M5 As Double
        End Class
        ''' <summary>
        ''' Column total: s starts at 0 and the ForEach lambda adds each row's F_Tempos_M1 into that
        ''' captured local, so an empty ListaDados gives 0. For example, rows holding 2 and 3.5 give
        ''' 5.5. ListaDados must not be Nothing, because ForEach is called on it directly.
        ''' </summary>
        Public ReadOnly Property F_Tempos_M1 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M1)
                Return s
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as F_Tempos_M1, applied to column 2, and likewise for each following
        ''' F_Tempos_Mn and F_Horas_Mn property. Each read loops over the whole list again, so cost
        ''' grows with the row count on every access.
        ''' </summary>
        Public ReadOnly Property F_Tempos_M2 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M2)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M3 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M3)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M4 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M4)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M5 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M5)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M6 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M6)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M7 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M7)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M8 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M8)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M9 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M9)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M10 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M10)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M11 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M11)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M12 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M12)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M13 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M13)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Tempos_M14 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Tempos_M14)
                Return s
            End Get
        End Property
        ''' <summary>
        ''' Grand total of all fourteen tempo columns over all rows. It equals F_Tempos_M1 + … +
        ''' F_Tempos_M14 apart from floating-point rounding, because the additions happen in a
        ''' different order.
        ''' </summary>
        Public ReadOnly Property Total_T As Double
            Get
                Dim s As Double = 0
                ' Each row's fourteen values are added first, then that row sum is added to s. For
                ' example, one row with M1 = 2 and M14 = 1 and another with M3 = 4 give 3 + 4 = 7.
                Me.ListaDados.ForEach(Sub(a) s += (a.F_Tempos_M1 + a.F_Tempos_M2 + a.F_Tempos_M3 + a.F_Tempos_M4 + a.F_Tempos_M5 + a.F_Tempos_M6 + a.F_Tempos_M7 + a.F_Tempos_M8 + a.F_Tempos_M9 + a.F_Tempos_M10 + a.F_Tempos_M11 + a.F_Tempos_M12 + a.F_Tempos_M13 + a.F_Tempos_M14))
                Return s
            End Get
        End Property
        ''' <summary>
        ''' Hour counterpart of Total_T, built the same way from F_Horas_M1 to F_Horas_M14 of every
        ''' row. It depends only on ListaDados, not on Total_T or any other total.
        ''' </summary>
        Public ReadOnly Property Total_H As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += (a.F_Horas_M1 + a.F_Horas_M2 + a.F_Horas_M3 + a.F_Horas_M4 + a.F_Horas_M5 + a.F_Horas_M6 + a.F_Horas_M7 + a.F_Horas_M8 + a.F_Horas_M9 + a.F_Horas_M10 + a.F_Horas_M11 + a.F_Horas_M12 + a.F_Horas_M13 + a.F_Horas_M14))
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Hour column totals follow the same pattern as the tempo ones. Each sums one F_Horas_Mn
        ''' across ListaDados on every read and gives 0 for an empty list.
        ''' </summary>
        Public ReadOnly Property F_Horas_M1 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M1)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M2 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M2)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M3 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M3)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M4 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M4)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M5 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M5)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M6 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M6)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M7 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M7)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M8 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M8)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M9 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M9)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M10 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M10)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M11 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M11)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M12 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M12)
                Return s
            End Get
        End Property
        Public ReadOnly Property F_Horas_M13 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M13)
                Return s
            End Get
        End Property
        ''' <summary>
        ''' Last hour column. Total_H includes this value for every row, so Total_H matches the sum
        ''' of F_Horas_M1 through F_Horas_M14 here, up to rounding.
        ''' </summary>
        Public ReadOnly Property F_Horas_M14 As Double
            Get
                Dim s As Double = 0
                Me.ListaDados.ForEach(Sub(a) s += a.F_Horas_M14)
                Return s
            End Get
        End Property

        ''' <summary>
        ''' Starts as an empty list, so every total reads 0 before rows are added. Adding rows, or
        ''' replacing the list with another one, changes all totals on their next read. Assigning
        ''' Nothing makes every total's ForEach call fail.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
    End Class


End Class
