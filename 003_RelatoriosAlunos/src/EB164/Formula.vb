' Holds one record as auto-implemented String properties with no behavior; each field stays
' Nothing until it is assigned, and nothing checks or converts its value.
Namespace Relatorios.Alunos.EB164
Public Class Formula
    Public Property NMatricula As String
    Public Property Nome As String
    Public Property NProcesso As String
    ''' <summary>
    ''' Thirty slots start here, numbered 1 to 10 in each of three groups marked by the suffixes
    ''' _1P, _2P and _3P; as strings they accept any text, including blanks.
    ''' </summary>
    Public Property Disc_1_1P As String
    Public Property Disc_2_1P As String
    Public Property Disc_3_1P As String
    Public Property Disc_4_1P As String
    Public Property Disc_5_1P As String
    Public Property Disc_6_1P As String
    Public Property Disc_7_1P As String
    Public Property Disc_8_1P As String
    Public Property Disc_9_1P As String
    Public Property Disc_10_1P As String
    ''' <summary>
    ''' Second group repeats the same numbering, so slot n keeps its position across groups.
    ''' </summary>
    Public Property Disc_1_2P As String
    Public Property Disc_2_2P As String
    Public Property Disc_3_2P As String
    Public Property Disc_4_2P As String
    Public Property Disc_5_2P As String
    Public Property Disc_6_2P As String
    Public Property Disc_7_2P As String
    Public Property Disc_8_2P As String
    Public Property Disc_9_2P As String
    Public Property Disc_10_2P As String
    ''' <summary>
    ''' Third and last group; there is no property for a slot number above 10.
    ''' </summary>
    Public Property Disc_1_3P As String
    Public Property Disc_2_3P As String
    Public Property Disc_3_3P As String
    Public Property Disc_4_3P As String
    Public Property Disc_5_3P As String
    Public Property Disc_6_3P As String
    Public Property Disc_7_3P As String
    Public Property Disc_8_3P As String
    Public Property Disc_9_3P As String
    Public Property Disc_10_3P As String
    ''' <summary>
    ''' Two free-text fields follow the numbered slots, also stored as unchecked strings.
    ''' </summary>
    Public Property Averbamentos As String
    Public Property Alineas As String
End Class
End Namespace
