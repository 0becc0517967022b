' Holds the row data for a report: each Falta row carries a student's NMatricula and Nome, twenty
' positional Disc columns, an FJ/FI/CF triplet for each of those twenty indexes, and Averbamentos
' and NProcesso text. Callers fill the Faltas list, and Maisde10 reads that list to tell whether
' the eleventh Disc column is filled in every row. Every field is a String, so nothing here parses
' or checks numeric content.
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.A01_PautaProposta

    ''' <summary>
    ''' Derives from Construtor and adds only the row list and one flag computed from it.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

        ''' <summary>
        ''' One instance per row, with a fixed twenty slots whether or not a row uses them; any slot
        ''' never assigned stays Nothing.
        ''' </summary>
        Public Class Falta
            Public Property NMatricula As String
            Public Property Nome As String
            ''' <summary>
            ''' Disc1 to Disc20 are addressed by name only, so a column index n appears in the
            ''' suffix of Discn and of FJn, FIn and CFn.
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
            Public Property FJ1 As String
            Public Property FI1 As String
            Public Property CF1 As String
            Public Property FJ2 As String
            Public Property FI2 As String
            Public Property CF2 As String
            Public Property FJ3 As String
            Public Property FI3 As String
            Public Property CF3 As String
            Public Property FJ4 As String
            Public Property FI4 As String
            Public Property CF4 As String
            Public Property FJ5 As String
            Public Property FI5 As String
            Public Property CF5 As String
            Public Property FJ6 As String
            Public Property FI6 As String
            Public Property CF6 As String
            Public Property FJ7 As String
            Public Property FI7 As String
            Public Property CF7 As String
            Public Property FJ8 As String
            Public Property FI8 As String
            Public Property CF8 As String
            Public Property FJ9 As String
            Public Property FI9 As String
            Public Property CF9 As String
            Public Property FJ10 As String
            Public Property FI10 As String
            Public Property CF10 As String
            Public Property FJ11 As String
            Public Property FI11 As String
            Public Property CF11 As String
            Public Property FJ12 As String
            Public Property FI12 As String
            Public Property CF12 As String
            Public Property FJ13 As String
            Public Property FI13 As String
            Public Property CF13 As String
            Public Property FJ14 As String
            Public Property FI14 As String
            Public Property CF14 As String
            Public Property FJ15 As String
            Public Property FI15 As String
            Public Property CF15 As String
            Public Property FJ16 As String
            Public Property FI16 As String
            Public Property CF16 As String
            Public Property FJ17 As String
            Public Property FI17 As String
            Public Property CF17 As String
            Public Property FJ18 As String
            Public Property FI18 As String
            Public Property CF18 As String
            Public Property FJ19 As String
            Public Property FI19 As String
            Public Property CF19 As String
            Public Property FJ20 As String
            Public Property FI20 As String
            Public Property CF20 As String
            Public Property Averbamentos As String
            Public Property NProcesso As String
        End Class

        ''' <summary>
        ''' Created together with the Formula instance, so Maisde10 can be read before any row is
        ''' added; rows keep the order in which the caller appends them.
        ''' </summary>
        Public Property Faltas As New List(Of Falta)
        ''' <summary>
        ''' Recomputed on every read and never cached, so it reflects rows added after an earlier
        ''' read.
        ''' </summary>
        Public ReadOnly Property Maisde10 As Boolean
            Get
                ' Exists stops at the first row whose Disc11 the imported NullOrEmpty extension
                ' flags, and negating that gives True only when every row has Disc11 filled.
                ' Example: rows with Disc11 "A" and "" give False, while "A" and "B" give True. An
                ' empty list gives True, because Exists finds no match.
                Return Not Faltas.Exists(Function(x) x.Disc11.NullOrEmpty)
            End Get
        End Property

    End Class

End Namespace
