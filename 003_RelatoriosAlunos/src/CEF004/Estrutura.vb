' Holds plain data for a student report. Construtor carries school header details, images and the
' student's identity and completion data, and Formula adds one subject with two grades, so every
' Formula instance also carries all of those shared fields. Apart from the images and one flag,
' every value is text, dates included.
Namespace Relatorios.Alunos.CEF004
Public Class Construtor
    Public Property ChefeSAE As String
    Public Property CargoServicoAdministrativo As String
    Public Property NomeEscola As String
    Public Property ImagemEscola As Drawing.Image
    Public Property ImagemSecretariaRegional As Drawing.Image
    Public Property ImagemRodape As Drawing.Image
    Public Property IDRelatorio As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property MoradaEscola As String

    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Naturalidade As String
    Public Property Freguesia As String
    Public Property Concelho As String
    ''' <summary>
    ''' Starts as False, so a student counts as not foreign unless a caller sets it.
    ''' </summary>
    Public Property Estrangeiro As Boolean = False
    Public Property Concluiu_Frequenta As String
    Public Property DataConclusao As String
    Public Property Ciclo As String
    Public Property Curso As String
    Public Property Mencao As String

    Public Property NumProcesso As String
    Public Property ConcelhoEscola As String
End Class
Public Class Formula
    Inherits Construtor
    Public Property Disciplina As String
    ''' <summary>
    ''' Grades are held as strings, so nothing checks that they are numeric or in range.
    ''' </summary>
    Public Property Nota1 As String
    Public Property Nota2 As String
End Class
End Namespace
