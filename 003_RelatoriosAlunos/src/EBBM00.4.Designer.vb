Namespace Relatorios.Alunos
Partial Public Class EBBM00
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Public Sub New()
            TituloTextoRodape = "Deve juntar a este impresso:"
            TituloObservacoes = "Observações:"
            DisciplinasDesejadasSecundario = New List(Of Disciplina)()
        End Sub

        Public Property Id As String = "RMAT"
        Public Property DataRodape As String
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
        Public Property BoletimNoTitulo As Boolean = True
        Public Property Comentario As String = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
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
    End Class 
End Class
End Namespace
