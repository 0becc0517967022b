' Holds the data for one report as plain properties: header text, 31 header slots (T1 to T31),
' three summary strings, a display flag and a list of Dados rows, each with its own 31 slots.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.EB158AA
Public Class Formula
    ''' <summary>
    ''' Each Dados is one row of LinhasPresenca, with two integer fields, a name, a year string, 31
    ''' string slots and three summary strings.
    ''' </summary>
    Public Class Dados
        Public Property NumProc As Int32
        Public Property Numero As Int32
        Public Property Nome As String
        Public Property Ano As String
        ''' <summary>
        ''' D1 to D31 line up by number with the outer T1 to T31. They are strings, so any text can
        ''' be stored, and nothing here limits how many are filled.
        ''' </summary>
        Public Property D1 As String
        Public Property D2 As String
        Public Property D3 As String
        Public Property D4 As String
        Public Property D5 As String
        Public Property D6 As String
        Public Property D7 As String
        Public Property D8 As String
        Public Property D9 As String
        Public Property D10 As String
        Public Property D11 As String
        Public Property D12 As String
        Public Property D13 As String
        Public Property D14 As String
        Public Property D15 As String
        Public Property D16 As String
        Public Property D17 As String
        Public Property D18 As String
        Public Property D19 As String
        Public Property D20 As String
        Public Property D21 As String
        Public Property D22 As String
        Public Property D23 As String
        Public Property D24 As String
        Public Property D25 As String
        Public Property D26 As String
        Public Property D27 As String
        Public Property D28 As String
        Public Property D29 As String
        Public Property D30 As String
        Public Property D31 As String
        ''' <summary>
        ''' These summary values are stored, not computed; nothing in this class keeps them in step
        ''' with D1 to D31.
        ''' </summary>
        Public Property Presencas As String
        Public Property FaltasJustificadas As String
        Public Property FaltasInjustificadas As String
    End Class

    Public Property Turma As String
    Public Property Mes_Ano As String
    ''' <summary>
    ''' T1 to T31 are the outer slots that share numbers with each row's D1 to D31.
    ''' </summary>
    Public Property T1 As String
    Public Property T2 As String
    Public Property T3 As String
    Public Property T4 As String
    Public Property T5 As String
    Public Property T6 As String
    Public Property T7 As String
    Public Property T8 As String
    Public Property T9 As String
    Public Property T10 As String
    Public Property T11 As String
    Public Property T12 As String
    Public Property T13 As String
    Public Property T14 As String
    Public Property T15 As String
    Public Property T16 As String
    Public Property T17 As String
    Public Property T18 As String
    Public Property T19 As String
    Public Property T20 As String
    Public Property T21 As String
    Public Property T22 As String
    Public Property T23 As String
    Public Property T24 As String
    Public Property T25 As String
    Public Property T26 As String
    Public Property T27 As String
    Public Property T28 As String
    Public Property T29 As String
    Public Property T30 As String
    Public Property T31 As String
    Public Property Tpresenca As String
    Public Property T_FJ As String
    Public Property T_FI As String
    ''' <summary>
    ''' The initializer sets False when the object is built, so callers must set True explicitly to
    ''' change it.
    ''' </summary>
    Public Property EscondeData As Boolean = False
    ''' <summary>
    ''' This has no initializer, so it stays Nothing until a caller assigns a list; code that adds
    ''' rows must create the list first.
    ''' </summary>
    Public Property LinhasPresenca As List(Of Dados)
    Public Property Professor As String

End Class
End Namespace
