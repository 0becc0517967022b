' Plain data containers with no logic: Construtor holds school identity and class context, and
' Formula extends it with a subject, shift and lesson counts, so each Formula carries both sets of
' values.
Imports MilaLia.Core

Namespace Relatorios.Alunos.A02
Public Class Construtor
    Public Property ImagemEscola As Drawing.Image
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    ''' <summary>
    ''' Starts as "A02" but stays writable.
    ''' </summary>
    Public Property IDRelatorio As String = "A02"
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property Escola As String
    Public Property Basico As Boolean = True
    Public Property AnoLetivo As String
    Public Property Periodo As String
    Public Property Ano As String
    Public Property Turma As String
    Public Property Curso As String
    Public Property DTNome As String

End Class

Public Class Formula
    Inherits Construtor
    Public Property Disciplina As String
    Public Property Turno As String
    ''' <summary>
    ''' Both lesson counts are strings, so any arithmetic on them means parsing them first.
    ''' </summary>
    Public Property AulasDadas As String
    Public Property AulasPrevistas As String
End Class

End Namespace
