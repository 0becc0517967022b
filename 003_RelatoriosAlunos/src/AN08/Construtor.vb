' Holds student, parent, identity-document, enrolment and school details as plain auto-implemented
' String properties with no validation or logic; each is Nothing until a caller sets it.
Namespace Relatorios.Alunos.AN08
Public Class Construtor
    Public Property TiposEfeitos As String
    Public Property ClassificacaoFinal As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimentoALuno As String
    Public Property NumeroBI As String
    Public Property ArquivoIdentificacaoBI As String
    ''' <summary>
    ''' Dates are kept as text, so any format is accepted unchanged.
    ''' </summary>
    Public Property DataEmissaoBI As String
    Public Property NumProcesso As String
    Public Property AnoLetivo As String
    Public Property Curso As String
    Public Property AreaFormacao As String
    Public Property Regime As String
    Public Property Turma As String
    Public Property NumeroAluno As String
    Public Property LocalidadeEmissaoDeclaracao As String
    ''' <summary>
    ''' The issue date is split into separate day, month and year strings that are never checked
    ''' against each other.
    ''' </summary>
    Public Property DiaEmissaoDeclaracao As String
    Public Property MesEmissaoDeclaracao As String
    Public Property AnoEmissaoDeclaracao As String
    Public Property NomeEscola As String
End Class
End Namespace
