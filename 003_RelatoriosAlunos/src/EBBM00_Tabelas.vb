' Holds the data for one student form used by a Telerik report, as a nested class of that report.
' The constructor fills in default identifiers, captions and flags, and callers set the remaining
' student, guardian and school values before the report reads them. Every member is a plain
' auto-property, so no value is validated or derived here.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        ''' <summary>
        ''' Only the members set here have non-default starting values. Every other String stays
        ''' Nothing and every other Boolean stays False until a caller assigns it.
        ''' </summary>
        Public Sub New()
            Me.Id = "RMAT"
            Me.BoletimNoTitulo = True
            Me.Comentario = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
            Me.MudarDeEscola = True
            Me.TituloTextoRodape = "Deve juntar a este impresso:"
            Me.TituloObservacoes = "Observações:"

            ' The list starts empty rather than Nothing, so callers can add entries straight away
            ' without a null check.
            Me.DisciplinasDesejadasSecundario = New List(Of Formula.Disciplina)
        End Sub

        Public Property Id As String
        ''' <summary>
        ''' The four language flags are independent, so any number of them can be True at once.
        ''' Nothing here links them to LEI or LEII.
        ''' </summary>
        Public Property Ingles As Boolean
        Public Property Frances As Boolean
        Public Property Espanhol As Boolean
        Public Property Alemao As Boolean
        Public Property LEI As String
        Public Property LEII As String
        Public Property AnoAnterior As String
        Public Property AnoLectivo As String
        Public Property AnoLectivoSeguinte As String
        Public Property AnoSeguinte As String
        Public Property BoletimNoTitulo As Boolean
        Public Property Comentario As String
        Public Property DataNascimento As String
        ''' <summary>
        ''' Dates are kept as text, so no parsing or format check happens when they are assigned.
        ''' </summary>
        Public Property DataValidade As String
        Public Property Email As String
        Public Property MoradaEE As String
        Public Property MudarDeEscola As Boolean
        Public Property Naturalidade As String
        Public Property NEE As Boolean
        Public Property NIF As String
        Public Property NISS As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NomeEscola1 As String
        Public Property NomeEscola2 As String
        Public Property NomeEscola3 As String
        Public Property NomeEscola4 As String
        Public Property NomeEscola5 As String
        Public Property NomeMae As String
        Public Property NomePai As String
        ''' <summary>
        ''' Because the number is a String, any leading zeros are kept.
        ''' </summary>
        Public Property NumBI As String

    End Class
End Class
End Namespace
