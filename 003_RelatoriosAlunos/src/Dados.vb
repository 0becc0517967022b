' Groups report values into four plain property containers nested under Dados inside the EB231
' report class: IdentificacaoAluno, EncarregadoEducacao, Filiacao and OutrosDadosAluno. They hold
' no logic, validation or shared state, so each instance is independent and whoever fills it
' decides every value. Apart from one picture and one flag, every member is a String, so dates,
' numbers and phone lists pass through as text with no parsing here.
Imports System.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB231
    Inherits Telerik.Reporting.Report

#Region "Declacao de Classes"

    Partial Public Class Dados

        Public Class IdentificacaoAluno

            ''' <summary>
            ''' Image comes from System.Drawing, which is why that namespace is imported; it stays
            ''' Nothing unless assigned.
            ''' </summary>
            Public Property Foto As Image

            Public Property Nome As String

            Public Property NumeroProcesso As String
            Public Property AnoTurma As String
            Public Property Numero As String

            Public Property PaisNaturalidade As String
            Public Property Nacionalidade As String
            Public Property NaturalFreguesia As String
            Public Property NaturalConcelho As String
            Public Property NaturalDistrito As String

            ''' <summary>
            ''' Kept as a String, so the date's format is whatever the caller supplies and nothing
            ''' checks it here.
            ''' </summary>
            Public Property DataNascimento As String
            Public Property Sexo As String

            Public Property NumeroDocumentoIdentificacao As String
            Public Property NumeroDocumentoIdentificacaoDe As String
            Public Property ValidadeDocumentoIdentificacao As String

            Public Property Residencia As String
            Public Property CodigoPostalLocalidade As String
            Public Property Freguesia As String
            Public Property Concelho As String
            Public Property Distrito As String
            ''' <summary>
            ''' A single String, so several numbers arrive already combined into one value.
            ''' </summary>
            Public Property Telefones As String
            Public Property Email As String

            ''' <summary>
            ''' The only Boolean here; left unset it is False, which cannot be told apart from an
            ''' explicit False.
            ''' </summary>
            Public Property ViveComPais As Boolean

            Public Property NISS As String
            Public Property NumeroBeneficiario As String
            Public Property NIF As String

        End Class

        ''' <summary>
        ''' Repeats most identity and address members of IdentificacaoAluno as a separate type, so
        ''' changing one class does not change the other.
        ''' </summary>
        Public Class EncarregadoEducacao

            Public Property Nome As String
            Public Property GrauParentesco As String

            Public Property Nacionalidade As String
            Public Property PaisNaturalidade As String
            Public Property NIF As String
            Public Property NumeroDocumentoIdentificacao As String
            Public Property NumeroDocumentoIdentificacaoDe As String
            Public Property ValidadeDocumentoIdentificacao As String

            Public Property Residencia As String
            Public Property CodigoPostalLocalidade As String
            Public Property Freguesia As String
            Public Property Concelho As String
            Public Property Distrito As String

            Public Property Telefones As String
            Public Property Email As String

            Public Property Emprego As String
            Public Property FormacaoAcademica As String
            Public Property SituacaoEmprego As String
            Public Property Profissao As String

        End Class

        ''' <summary>
        ''' Unlike EncarregadoEducacao it has no address members and splits phones into
        ''' TelefonesPessoais and TelefoneLocalTrabalho.
        ''' </summary>
        Public Class Filiacao

            Public Property Nome As String
            Public Property Nacionalidade As String
            Public Property PaisNaturalidade As String
            Public Property NIF As String
            Public Property NumeroDocumentoIdentificacao As String
            Public Property NumeroDocumentoIdentificacaoDe As String
            Public Property ValidadeDocumentoIdentificacao As String

            Public Property FormacaoAcademica As String
            Public Property SituacaoEmprego As String
            Public Property Profissao As String
            Public Property LocalTrabalho As String
            Public Property Email As String

            Public Property Funcao As String
            Public Property TelefonesPessoais As String
            Public Property TelefoneLocalTrabalho As String

        End Class

        Partial Public Class OutrosDadosAluno

            ''' <summary>
            ''' Both values are free text with no link to the other classes.
            ''' </summary>
            Public Property EscolaFrequentouAnoAnterior As String
            Public Property NivelAnterior As String

        End Class

    End Class

#End Region

End Class
End Namespace
