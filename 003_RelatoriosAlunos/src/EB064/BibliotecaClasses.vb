' Plain property holders for a student report, with no logic of their own. Construtor carries the
' school, guardian, student, date and signature header values, and Formula inherits them and adds
' per-subject absence counts, homework and an absence limit, so one Formula object supplies every
' value.
Namespace Relatorios.Alunos.EB064
Public Class Construtor
    'Cabeçalho
    Public Property ImagemEscola As System.Drawing.Image
    Public Property NomeEscola As String
    Public Property EncEducacao As String
    Public Property Morada As String
    Public Property Localidade As String
    Public Property CodPostal As String
    Public Property NomeAluno As String
    ''' <summary>
    ''' DataAtual is a String, not a date, so any formatting is left to whoever sets it.
    ''' </summary>
    Public Property DataAtual As String
    Public Property Concelho As String
    Public Property DataDetentorCargo As String
    Public Property NomeDetentorCargo As String
    Public Property Turma As String
    Public Property DiaSemana As String
    Public Property HoraAtendimento As String
    Public Property NumProcesso As String
    Public Property Ano As String
    Public Property MoradaEscola As String
    Public Property FaxEscola As String
    Public Property TelefoneEscola As String
    Public Property EmailEscola As String
    Public Property IDRelatorio As String
    Public Property CargoAssinatura As String
End Class
Public Class Formula
    Inherits Construtor
    Public Property NomeDisciplina As String
    ''' <summary>
    ''' Counts are kept as strings, and nothing here checks that they are numeric or non-negative.
    ''' </summary>
    Public Property NumFaltasInjustificadas As String
    Public Property NumFaltasJustificadas As String
    Public Property NumFaltasDisciplinares As String
    Public Property NumFaltasMaterial As String
    Public Property NumFaltasPontualidade As String
    Public Property TPC As String
    ''' <summary>
    ''' NumMaximoFaltas is stored beside the counts, but no comparison with them is made here.
    ''' </summary>
    Public Property NumMaximoFaltas As String
End Class
End Namespace
