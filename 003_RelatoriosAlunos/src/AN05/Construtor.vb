' Holds a student's record as plain text: every property is an auto-implemented String with no
' validation or conversion, so whatever callers assign is kept exactly as given.
Namespace Relatorios.Alunos.AN05
Public Class Construtor
    Public Property TipoFormacao As String
    Public Property Instituto As String
    Public Property Diretor As String
    Public Property Subdiretor As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property Naturalidade As String
    Public Property Provincia As String
    ''' <summary>
    ''' Dates here are strings, so any format is accepted.
    ''' </summary>
    Public Property DataNascimento As String
    Public Property NumeroBI As String
    Public Property ArquivoEmissaoBI As String
    Public Property DataEmissaoBI As String
    Public Property Regime As String
    Public Property AnoLetivo As String
    Public Property Curso As String
    Public Property AreaFormacao As String
    ''' <summary>
    ''' The final classification is stored twice, as numerals and in words, and nothing here keeps
    ''' them consistent.
    ''' </summary>
    Public Property ClassificacaoFinal_numero As String
    Public Property ClassificacaoFinal_extenso As String
    Public Property NumeroProcessoIndividual As String
    Public Property NumFolhaLivroTermos As String
    Public Property LocalidadeEmissaoDiploma As String
    ''' <summary>
    ''' The diploma issue date is split into three separate strings that are never checked to form a
    ''' real date.
    ''' </summary>
    Public Property DiaEmissaoDiploma As String
    Public Property MesEmissaoDiploma As String
    Public Property AnoEmissaoDiploma As String
End Class
End Namespace
