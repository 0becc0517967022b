' Holds twenty public string properties and no logic, so callers must format and check every value
' themselves; each starts as Nothing.
Namespace Relatorios.Alunos.AN07
Public Class Construtor
Public Property TiposEfeitos As String
Public Property NomeAluno As String
Public Property NomePai As String
Public Property NomeMae As String
Public Property DataNascimentoALuno As String
Public Property NumeroBI As String
Public Property ArquivoIdentificacaoBI As String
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
''' Day, month and year are three separate strings, not one date, and nothing here checks that they
''' form a valid date.
''' </summary>
Public Property DiaEmissaoDeclaracao As String
Public Property MesEmissaoDeclaracao As String
Public Property AnoEmissaoDeclaracao As String
Public Property NomeEscola As String
End Class
End Namespace
