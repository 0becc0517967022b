Namespace Relatorios.Alunos
Partial Public Class EB017M
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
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
        Public Property NumBI As String
        Public Property NumProcesso As String
        Public Property OfertaEscola As String
        Public Property Parentesco As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property ContactoTelefonicoAluno As String

        Public Property TelefoneEE As String
        Public Property TelemovelEE As String
        Public Property ContactoTelefonicoEE As String

        Public Property TextoRodape As String
        Public Property TituloTextoRodape As String
        Public Property Observacoes As String
        Public Property TituloObservacoes As String
        Public Property Foto As Byte()

        Public Property TurmaAnterior As String
        Public Property SextoAno As Boolean
        Public Property OitavoAno As Boolean
        Public Property QuartoAno As Boolean
        Public Property OpoCidAno As Boolean

        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String

        Public Property Vocacional As Boolean

        Public Property MostraAnoTurma As Boolean
        Public Property ApenasDadosAlunoEE As Boolean

        Public Property SuprimeAEC As Boolean

        Public Property NifEE As String
        Public Property EmailEE As String

        Public Property IdadeIrmao As String
        Public Property NomeIrmao As String
        Public Property EscolaIrmao As String
        Public Property AnoEscolariedadeIrmao As String
        Public Property IrmaoAFrequentarEscola As Boolean

        Public Property NRSigo As String

        Public Property DataRodape As String
        Public Property EnsinoArticulado As Relatorios.Alunos.SubEnsinoArticulado.Formula
        Public Property SuprimeMoral As Boolean
    End Class

End Class
End Namespace
