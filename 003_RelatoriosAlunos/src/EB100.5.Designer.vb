Namespace Relatorios.Alunos
Partial Public Class EB100
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

#Region " Properties "

        Public Property Id As String

        Public Property TituloRelatorio As String

        Public Property AnoAnterior As String
        Public Property AnoLetivo As String
        Public Property AnoLetivoSeguinte As String

        Public Property BoletimNoTitulo As Boolean = False

        Public Property Comentario As String
        Public Property DataNascimento As String
        Public Property Email As String
        Public Property LEI As String
        Public Property LEII As String
        Public Property LocalidadeAluno As String
        Public Property MostrarDadosAnoSeguinte As Boolean = False
        Public Property Naturalidade As String
        Public Property NEE As Boolean
        Public Property NomeAluno As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property NumBI As String
        Public Property DataValidadeBI As String
        Public Property NISS As String
        Public Property NIF As String
        Public Property NumProcesso As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property ContactoTelefonicoAluno As String

        Public Property TextoRodape As String

        Public Property TituloTextoRodape As String = "Deve juntar a este impresso:"

        Public Property Observacoes As String

        Public Property TituloObservacoes As String = "Observações:"

        Public Property Transitou As Boolean = False

        Public Property TurmaAnterior As String

        Public Property Frequenta As String

        Public Property Foto As Byte()
        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String

        Public Property ApenasDadosAlunoEE As Boolean

        Public Property NomeEncNovo As String
        Public Property ParentescoEncNovo As String
        Public Property EmailEncNovo As String
        Public Property MoradaAlunoNovo As String
        Public Property MoradaNovaEncNovo As String
        Public Property TelefoneEncNovo As String
        Public Property TelemovelEncNovo As String
        Public Property ContactoTelefonicoEncNovo As String
        Public Property TelefoneAlunoNovoAtualizacaoDados As String
        Public Property TelemovelAlunoNovoAtualizacaoDados As String
        Public Property ContactoTelefonicoAlunoNovoAtualizacaoDados As String

        Public Property Escola1 As String
        Public Property Escola2 As String
        Public Property Escola3 As String
        Public Property Escola4 As String
        Public Property Escola5 As String
        Public Property NomeIrmao As String = String.Empty
        Public Property AnoEscolaridadeIrmao As String = String.Empty
        Public Property IdadeIrmao As String = String.Empty
        Public Property TemIrmaoNasEscolas As Boolean = False
        Public Property EscolaIrmao As String = String.Empty

        Public Property Curso10Ano1 As String
        Public Property Curso10Ano2 As String

#End Region

        Public Sub New()
            EducacaoMoralReligiosa = New SubEducacaoMoralReligiosa.Formula
            AutorizacaoSaida = New SubAutorizacaoSaidaDaEscola.Formula
            EnsinoArticulado = New SubEnsinoArticulado.Formula
            SuprimeMoral = False
        End Sub

    End Class

End Class
End Namespace
