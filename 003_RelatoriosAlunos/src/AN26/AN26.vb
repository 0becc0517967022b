' Holds one student's identity, parentage, address and school details, plus per-subject marks for
' three numbered years, as plain settable properties with no logic. Formula carries the values
' that apply to the whole student and to each year. Each Avaliacao in its Avaliacoes list carries
' one subject's values for years 1 to 3. All marks are text, so callers format them before
' assigning; an unset mark reads "--" and an unset year field reads "___".
Imports System.Collections.Generic
Imports System.Drawing


Namespace Relatorios.Alunos.AN26
Public Class Formula

    ''' <summary>
    ''' One entry per subject. Each string mark has a Boolean flag with the same suffix, which
    ''' starts False and is set separately; nothing here keeps a flag consistent with its text.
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

        ''' <summary>
        ''' Unlike the marks above, these have no initializer, so the strings start as Nothing
        ''' rather than "--" and consumers must handle Nothing.
        ''' </summary>
        Public Property EREC1 As String
        Public Property EREC1Negativa As Boolean
        Public Property EREC2 As String
        Public Property EREC2Negativa As Boolean
        Public Property EREC3 As String
        Public Property EREC3Negativa As Boolean

    End Class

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
    Public Property FotografiaAluno As Image
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property Morada As String
    Public Property ProvinciaMorada As String
    Public Property Telefones As String
    ''' <summary>
    ''' Defaults to "AN26" for every new instance but stays writable.
    ''' </summary>
    Public Property IDRelatorio As String = "AN26"
    Public Property ProvinciaEscola As String
    Public Property DME As String
    Public Property NomeEscola As String
    Public Property Legenda As String
    ''' <summary>
    ''' Created per instance and starts empty, so it is never Nothing unless a caller reassigns it.
    ''' </summary>
    Public Property Avaliacoes As New List(Of Avaliacao)
    ''' <summary>
    ''' These per-year fields use the same 1 to 3 suffixes as the marks in Avaliacao.
    ''' </summary>
    Public Property AnoLectivo1 As String = "___"
    Public Property AnoLectivo2 As String = "___"
    Public Property AnoLectivo3 As String = "___"
    Public Property AnoCurricular1 As String = "___"
    Public Property AnoCurricular2 As String = "___"
    Public Property AnoCurricular3 As String = "___"
    Public Property Turma1 As String = "___"
    Public Property Turma2 As String = "___"
    Public Property Turma3 As String = "___"
    Public Property NumeroTurma1 As String = "___"
    Public Property NumeroTurma2 As String = "___"
    Public Property NumeroTurma3 As String = "___"
    ''' <summary>
    ''' These have no default, so they start as Nothing rather than "___".
    ''' </summary>
    Public Property Situacao1 As String
    Public Property Situacao2 As String
    Public Property Situacao3 As String

End Class
End Namespace
