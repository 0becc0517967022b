' Holds a school's header details and one student's report texts as plain settable properties,
' with no validation or computed values.
Namespace Relatorios.Alunos.EB168
Public Class Construtor
    Public Property ImagemEscola As Drawing.Image
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property IDRelatorio As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property Aluno As String
    ''' <summary>
    ''' Formula turns this and MedidasApoio into its Apreciacao and MedidasDeApoio flags.
    ''' </summary>
    Public Property ApreciacaoGlobal As String
    Public Property EncarregadoEducacao As String
    Public Property MedidasApoio As String
    Public Property NumProcesso As String
End Class
End Namespace
