' Holds row data for a report class derived from Construtor. Callers fill the Faltas list with
' Falta rows. Each row carries four text fields plus four sets of twenty Disc columns: one
' unsuffixed set and one set each with the _1P, _2P and _3P suffixes. Maisde10 then looks only at
' the unsuffixed Disc11 column across all rows. Every value is a String, so nothing here converts
' or validates numbers.
Imports Relatorios.Alunos.A01B
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos.A01B
Public Class Formula : Inherits Construtor
    ''' <summary>
    ''' Created as an empty list with the instance, so Maisde10 can run before any rows are added.
    ''' If the setter replaces the list with Nothing, Maisde10 will fail.
    ''' </summary>
    Public Property Faltas As New List(Of Falta)
    ''' <summary>
    ''' A flat row in which each column is a separate String property, so code reaches a column by
    ''' its property name rather than by an index.
    ''' </summary>
    Public Class Falta
        ''' <summary>
        ''' The twenty unsuffixed Disc columns. Of all the columns, only Disc11 is read by code in
        ''' this file.
        ''' </summary>
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
        Public Property Disc20 As String
        Public Property NMatricula As String
        Public Property Nome As String
        Public Property Averbamentos As String
        Public Property NProcesso As String
        ''' <summary>
        ''' The _1P, _2P and _3P sets repeat the same twenty Disc columns. None of them affect
        ''' Maisde10.
        ''' </summary>
        Public Property Disc1_1P As String
        Public Property Disc2_1P As String
        Public Property Disc3_1P As String
        Public Property Disc4_1P As String
        Public Property Disc5_1P As String
        Public Property Disc6_1P As String
        Public Property Disc7_1P As String
        Public Property Disc8_1P As String
        Public Property Disc9_1P As String
        Public Property Disc10_1P As String
        Public Property Disc11_1P As String
        Public Property Disc12_1P As String
        Public Property Disc13_1P As String
        Public Property Disc14_1P As String
        Public Property Disc15_1P As String
        Public Property Disc16_1P As String
        Public Property Disc17_1P As String
        Public Property Disc18_1P As String
        Public Property Disc19_1P As String
        Public Property Disc20_1P As String
        Public Property Disc1_2P As String
        Public Property Disc2_2P As String
        Public Property Disc3_2P As String
        Public Property Disc4_2P As String
        Public Property Disc5_2P As String
        Public Property Disc6_2P As String
        Public Property Disc7_2P As String
        Public Property Disc8_2P As String
        Public Property Disc9_2P As String
        Public Property Disc10_2P As String
        Public Property Disc11_2P As String
        Public Property Disc12_2P As String
        Public Property Disc13_2P As String
        Public Property Disc14_2P As String
        Public Property Disc15_2P As String
        Public Property Disc16_2P As String
        Public Property Disc17_2P As String
        Public Property Disc18_2P As String
        Public Property Disc19_2P As String
        Public Property Disc20_2P As String
        Public Property Disc1_3P As String
        Public Property Disc2_3P As String
        Public Property Disc3_3P As String
        Public Property Disc4_3P As String
        Public Property Disc5_3P As String
        Public Property Disc6_3P As String
        Public Property Disc7_3P As String
        Public Property Disc8_3P As String
        Public Property Disc9_3P As String
        Public Property Disc10_3P As String
        Public Property Disc11_3P As String
        Public Property Disc12_3P As String
        Public Property Disc13_3P As String
        Public Property Disc14_3P As String
        Public Property Disc15_3P As String
        Public Property Disc16_3P As String
        Public Property Disc17_3P As String
        Public Property Disc18_3P As String
        Public Property Disc19_3P As String
        Public Property Disc20_3P As String

    End Class

    ''' <summary>
    ''' True when every row in Faltas has a Disc11 value that NullOrEmpty does not flag. An empty
    ''' Faltas list also gives True.
    ''' </summary>
    Public ReadOnly Property Maisde10 As Boolean
        Get
            ' Exists stops at the first row whose Disc11 is flagged, and Not turns that match into
            ' False. For example, with rows whose Disc11 values are "3" and Nothing, the second
            ' row matches, so the result is False.
            Return Not Faltas.Exists(Function(x) x.Disc11.NullOrEmpty())
        End Get
    End Property
End Class
End Namespace
