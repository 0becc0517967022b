' Holds values for the enclosing report as a nested class made only of auto-implemented
' properties, with no methods or checks, so the code that fills and reads it decides the order of
' use. Most members start as Nothing or False; a few have initializers that each new instance
' begins with.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core


Namespace Relatorios.Alunos
Partial Public Class EBBM00_
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula


        ''' <summary>
        ''' Initializers run when the object is constructed, so an instance that is never assigned
        ''' still returns these values instead of Nothing.
        ''' </summary>
        Public Property Id As String = "RMAT"
        ''' <summary>
        ''' The four language flags are independent Booleans, so several can be True at once or all
        ''' can stay False.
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
        ''' <summary>
        ''' Starts True, unlike the other Boolean flags here, which start False.
        ''' </summary>
        Public Property BoletimNoTitulo As Boolean = True
        Public Property Comentario As String = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"

        ''' <summary>
        ''' Dates are stored as plain strings and are not parsed or validated.
        ''' </summary>
        Public Property DataNascimento As String
        Public Property DataValidade As String
        Public Property Email As String
        Public Property MoradaEE As String
        Public Property MudarDeEscola As Boolean = True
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
        Public Property NumBI As String
        Public Property NumProcesso As String
        Public Property OfertaEscola1 As String
        Public Property OfertaEscola2 As String
        Public Property OfertaEscola3 As String
        Public Property Parentesco As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TelefoneEE As String
        Public Property TextoRodape As String
        ''' <summary>
        ''' This title and TituloObservacoes have defaults, but TextoRodape and Observacoes start as
        ''' Nothing, so a title can exist without its body.
        ''' </summary>
        Public Property TituloTextoRodape As String = "Deve juntar a este impresso:"
        Public Property Observacoes As String
        Public Property TituloObservacoes As String = "Observações:"
        ''' <summary>
        ''' Nothing until assigned; the property stores and returns the array reference it was
        ''' given.
        ''' </summary>
        Public Property Foto As Byte()
        Public Property TurmaAnterior As String

        Public Property CursoDecimoAno As Boolean
        Public Property DisciplinasSecundario As Boolean
        Public Property OpoCidAno As Boolean

        Public Property CodigoPostal As String
        Public Property Vocacional As Boolean
        Public Property MostraAnoTurma As Boolean
        Public Property NifEE As String
        Public Property EmailEE As String

        Public Property NRSigo As String
        ''' <summary>
        ''' The slots are separate properties rather than a collection, so adding another slot means
        ''' adding a property.
        ''' </summary>
        Public Property Curso10Ano1 As String
        Public Property Curso10Ano2 As String
        Public Property Curso10Ano3 As String
        Public Property Curso10Ano4 As String
        Public Property LinguaEstrangeira10Ano As String

        Public Property Disciplina1 As String
        Public Property Disciplina2 As String
    End Class
End Class
End Namespace
