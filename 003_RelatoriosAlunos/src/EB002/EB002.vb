' Holds the data for one EB002 student report. Construtor carries school, guardian, student and
' period details as strings plus a school image. Formula adds attendance, assessment and signature
' fields, and two read-only flags derived from inherited text fields.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB002
Public Class Construtor
    Public Property IDRelatorio As String
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property ImagemEscola As Drawing.Image

    Public Property NomeEE As String
    Public Property MoradaEE As String
    Public Property LocalidadeEE As String
    Public Property CodigoPostalEE As String

    Public Property ApreciacaoGlobal As String
    Public Property MedidasApoio As String

    Public Property AnoLetivo As String
    Public Property AnoEscolar As String
    Public Property Turma As String
    Public Property CicloEnsino As String
    Public Property Periodo As String
    Public Property NomeAluno As String
    Public Property NProcesso As String
    Public Property NMatricula As String
    Public Property Alineas As String
    ''' <summary>
    ''' Starts as "Standard" and stays so unless a caller assigns another value.
    ''' </summary>
    Public Property EstadoAluno As String = "Standard"
End Class

Public Class Formula
    Inherits Construtor

    Public Property AulasP As String
    Public Property AulasD As String
    Public Property AulasA As String
    Public Property Fj As String
    Public Property FI As String

    Public Property Avaliacao As String
    Public Property AreaCurricular As String

    Public Property CargoAssinatura As String

    ''' <summary>
    ''' Negates the imported NullOrEmpty extension on the inherited MedidasApoio text. It is
    ''' recomputed on every read, so it always follows the current value.
    ''' </summary>
    Public ReadOnly Property MedidasDeApoio() As Boolean
        Get
            Return Not MedidasApoio.NullOrEmpty
        End Get
    End Property

    ''' <summary>
    ''' Works like MedidasDeApoio, but reads ApreciacaoGlobal.
    ''' </summary>
    Public ReadOnly Property Apreciacao() As Boolean
        Get
            Return Not ApreciacaoGlobal.NullOrEmpty
        End Get
    End Property

End Class
End Namespace
