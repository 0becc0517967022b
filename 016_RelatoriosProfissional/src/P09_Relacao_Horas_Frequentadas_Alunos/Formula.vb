' Describes the rows behind a report: Formula holds one list, ListaDados, of Dados records, each
' with a process number, a name, two totals and two series of thirty Double values, T1 to T30 and
' H1 to H30. Nothing here fills the list or computes any value.
Option Strict OFF
Imports System.Collections.Generic

Namespace P09_Relacao_Horas_Frequentadas_Alunos
Public Class Formula


    ''' <summary>
    ''' As New makes the list start empty rather than Nothing, but the public setter still lets a
    ''' caller replace it or set it to Nothing.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Class Dados
        Public Property NProcesso As Integer
        Public Property Nome As String
        ''' <summary>
        ''' Both totals are plain stored values; no code here derives them from the numbered series,
        ''' so keeping them consistent with T1 to T30 and H1 to H30 is up to whoever sets them.
        ''' </summary>
        Public Property TotalT As Double
        Public Property TotalH As Double
        ''' <summary>
        ''' Unset slots read as 0, so a record given fewer than thirty values shows zeros in the
        ''' remaining slots.
        ''' </summary>
        Public Property T1 As Double
        Public Property T2 As Double
        Public Property T3 As Double
        Public Property T4 As Double
        Public Property T5 As Double
        Public Property T6 As Double
        Public Property T7 As Double
        Public Property T8 As Double
        Public Property T9 As Double
        Public Property T10 As Double
        Public Property T11 As Double
        Public Property T12 As Double
        Public Property T13 As Double
        Public Property T14 As Double
        Public Property T15 As Double
        Public Property T16 As Double
        Public Property T17 As Double
        Public Property T18 As Double
        Public Property T19 As Double
        Public Property T20 As Double
        Public Property T21 As Double
        Public Property T22 As Double
        Public Property T23 As Double
        Public Property T24 As Double
        Public Property T25 As Double
        Public Property T26 As Double
        Public Property T27 As Double
        Public Property T28 As Double
        Public Property T29 As Double
        Public Property T30 As Double
        ''' <summary>
        ''' Second series, numbered 1 to 30 in step with T1 to T30.
        ''' </summary>
        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double
        Public Property H13 As Double
        Public Property H14 As Double
        Public Property H15 As Double
        Public Property H16 As Double
        Public Property H17 As Double
        Public Property H18 As Double
        Public Property H19 As Double
        Public Property H20 As Double
        Public Property H21 As Double
        Public Property H22 As Double
        Public Property H23 As Double
        Public Property H24 As Double
        Public Property H25 As Double
        Public Property H26 As Double
        Public Property H27 As Double
        Public Property H28 As Double
        Public Property H29 As Double
        Public Property H30 As Double
    End Class
End Class
End Namespace
