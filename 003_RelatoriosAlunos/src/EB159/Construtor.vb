' Extends Formula with the student's parents, birth date, identity document, parish, municipality
' and course fields. Its constructor sets IDRelatorio to "EB159", and the base constructor runs
' first, so MostraRubrica and Transita also start as True.
Namespace Relatorios.Alunos.EB159
Public Class Construtor
    Inherits Formula
    Sub New()
        IDRelatorio = "EB159"
    End Sub

    Public Property IDRelatorio As String
    Public Property NomeMae As String
    Public Property NomePai As String
    Public Property DataNascimento As String
    ''' <summary>
    ''' ex: Bilhete de Identidade n.º
    ''' </summary>
    Public Property TipoIdentificao As String
    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property NomeCurso As String
    Public Property CargoDireccaFinal As String

    Public Property NumeroIdentificacao As String
End Class
End Namespace
