' Holds one student's data as a flat set of strings: services, school, parents, birth,
' identification, place, course, observations and signing date, plus two report options.
Namespace Relatorios.Alunos.EB169
    Public Class Construtor
        Public Property NomeServicos As String
        Public Property DesignacaoServicos As String
        Public Property NomeEscola As String
        Public Property Nome As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property DataNascimento As String
        Public Property TipoIdentificacao As String
        Public Property Concelho As String
        Public Property Freguesia As String
        Public Property NumIdentificacao As String
        Public Property NomeCurso As String
        ''' <summary>
        ''' Starts as empty text rather than Nothing, so reading it unset gives "".
        ''' </summary>
        Public Property Legenda As String = ""
        Public Property Observacoes As String
        Public Property NProcesso As String
        Public Property Certificacao As String
        Public Property DataAssinatura As String
        ''' <summary>
        ''' False unless a caller sets it.
        ''' </summary>
        Public Property RelatorioExcel As Boolean = False
        ''' <summary>
        ''' Preset to "EB169", so each new instance carries that identifier until reassigned.
        ''' </summary>
        Public Property IDRelatorio As String = "EB169"
    End Class
End Namespace
