' Holds the data for one student's report as plain settable properties with no logic of its own.
' The data covers personal details, school identification, four numbered school-year columns and a
' list of per-subject grade rows. Callers fill an instance and pass it on. Many text fields start
' as "___" or "--" placeholders, so a slot that is never assigned still holds visible filler text
' instead of Nothing.
Imports System.Collections.Generic
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.AN26A
Public Class Formula
#Region " Dados Pessoais"
    Public Property NumProcesso As String
    Public Property NomeAluno As String
    Public Property Naturalidade As String
    Public Property Comuna As String
    Public Property Provincia As String
    Public Property Municipio As String
    Public Property DataNascimento As String
    Public Property NumDocID As String
    Public Property TipoDocID As String
    Public Property LocalEmissao As String
    Public Property DataEmissao As String
    ''' <summary>
    ''' Holds an image object rather than a path; it stays Nothing unless a caller assigns one.
    ''' </summary>
    Public Property FotografiaAluno As System.Drawing.Image
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property Morada As String
    Public Property ProvinciaMorada As String
    Public Property Telefones As String


#End Region


    ''' <summary>
    ''' Defaults to "AN26", and callers can overwrite it per instance.
    ''' </summary>
    Public Property IDRelatorio As String = "AN26"
    Public Property ProvinciaEscola As String
    Public Property DME As String
    Public Property NomeEscola As String

    Public Property Legenda As String

    ''' <summary>
    ''' Starts as an empty list, so callers can call Add directly without creating it first. Each
    ''' entry is one subject row.
    ''' </summary>
    Public Property Avaliacoes As New List(Of Avaliacao)

#Region "Anos Lectivos"
    ''' <summary>
    ''' The year, grade, class and class-number slots are numbered 1 to 4, like the grade fields in
    ''' Avaliacao. Unset slots keep "___".
    ''' </summary>
    Public Property AnoLectivo1 As String = "___"
    Public Property AnoLectivo2 As String = "___"
    Public Property AnoLectivo3 As String = "___"
    Public Property AnoLectivo4 As String = "___"

    Public Property AnoCurricular1 As String = "___"
    Public Property AnoCurricular2 As String = "___"
    Public Property AnoCurricular3 As String = "___"
    Public Property AnoCurricular4 As String = "___"

    Public Property Turma1 As String = "___"
    Public Property Turma2 As String = "___"
    Public Property Turma3 As String = "___"
    Public Property Turma4 As String = "___"

    Public Property NumeroTurma1 As String = "___"
    Public Property NumeroTurma2 As String = "___"
    Public Property NumeroTurma3 As String = "___"
    Public Property NumeroTurma4 As String = "___"

    ''' <summary>
    ''' Unlike the other year slots, these have no default and stay Nothing until assigned.
    ''' </summary>
    Public Property Situacao1 As String
    Public Property Situacao2 As String
    Public Property Situacao3 As String
    Public Property Situacao4 As String

#End Region


    ''' <summary>
    ''' One subject's grades across four numbered years, stored as text. Each grade has its own
    ''' Boolean Negativa flag. Nothing here links a flag to its grade, so the caller must set both
    ''' consistently.
    ''' </summary>
    Public Class Avaliacao

        Public Property Disciplina As String = "--"

        Public Property CAP1 As String = "--"
        Public Property CPE1 As String = "--"
        Public Property CF1 As String = "--"
        Public Property CAP1Negativa As Boolean = False
        Public Property CPE1Negativa As Boolean = False
        Public Property CF1Negativa As Boolean = False

        Public Property CAP2 As String = "--"
        Public Property CPE2 As String = "--"
        Public Property CF2 As String = "--"
        Public Property CAP2Negativa As Boolean = False
        Public Property CPE2Negativa As Boolean = False
        Public Property CF2Negativa As Boolean = False

        Public Property CAP3 As String = "--"
        Public Property CPE3 As String = "--"
        Public Property CF3 As String = "--"
        Public Property CAP3Negativa As Boolean = False
        Public Property CPE3Negativa As Boolean = False
        Public Property CF3Negativa As Boolean = False

        Public Property CAP4 As String = "--"
        Public Property CPE4 As String = "--"
        Public Property CF4 As String = "--"
        Public Property CAP4Negativa As Boolean = False
        Public Property CPE4Negativa As Boolean = False
        Public Property CF4Negativa As Boolean = False

        ''' <summary>
        ''' These have no defaults, so they start as Nothing and False, while the CAP, CPE and CF
        ''' fields start as "--".
        ''' </summary>
        Public Property EREC1 As String
        Public Property EREC2 As String
        Public Property EREC3 As String
        Public Property EREC4 As String
        Public Property EREC1Negativa As Boolean
        Public Property EREC2Negativa As Boolean
        Public Property EREC3Negativa As Boolean
        Public Property EREC4Negativa As Boolean

    End Class


End Class
End Namespace
