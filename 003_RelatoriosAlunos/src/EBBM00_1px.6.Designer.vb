Namespace Relatorios.Alunos
Partial Public Class EBBM00_1px
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula


        Public Enum ReportEnum
            SubReportIdAluno
            SubReportSitMatricula
            SubReportActualizaDados
            SubReportMudancaEscola
            SubReportFreqFacultativa
            SubReportDisciplinaOpcionais
            SubReportCursoPretendido
            SubReportDisciplinaSecundario
            SubReportQuestionario
            SubReportAutorizacaoSaida
            SubReportOutrosDados
            ' The same members under the names the report's code uses.
            SubRepID = SubReportIdAluno
            SubRepActDados = SubReportActualizaDados
            SubreportCursoPret = SubReportCursoPretendido
            subreportDisciplinasOpc = SubReportDisciplinaOpcionais
            SubreportDisciplinasSecExtra = SubReportDisciplinaSecundario
            SubRepSitMatricula = SubReportSitMatricula
            SubreportMudancaEscolaExtra = SubReportMudancaEscola
            SubReportAutorizacaoSaidaExtra = SubReportAutorizacaoSaida
        End Enum

        Public Enum CamposRenovacao
            <ComponentModel.Description("I-Nome")> MostraNome
            <ComponentModel.Description("I-Data nascimento")> MostraNascido
            <ComponentModel.Description("I-N.º doc.")> MostraNumDoc
            <ComponentModel.Description("I-Validade")> MostraDataValidade
            <ComponentModel.Description("I-NISS")> MostraNISS
            <ComponentModel.Description("I-NIF")> MostraNIF
            <ComponentModel.Description("I-Freguesia")> MostraFreguesiaResidencia
            <ComponentModel.Description("I-Pai")> MostraNomePai
            <ComponentModel.Description("I-Mãe")> MostraNomeMae
            <ComponentModel.Description("I-Morada")> MostraMorada
            <ComponentModel.Description("I-Cód. postal")> MostraCodPostal
            <ComponentModel.Description("I-Telefone")> MostraTelefone
            <ComponentModel.Description("I-Email")> MostraEmail
            <ComponentModel.Description("M-Situação")> MostraFrequenciaDaUltimaMatricula
            <ComponentModel.Description("M-NEE")> NEE
            <ComponentModel.Description("A-Enc. educação (EE)")> MostraEE
            <ComponentModel.Description("A-Parentesco")> MostraParentesco
            <ComponentModel.Description("A-Morada EE")> MostraMoradaEE
            <ComponentModel.Description("A-Email EE")> MostraEmailEE
            <ComponentModel.Description("A-NIF EE")> MostraNIFEE
            <ComponentModel.Description("A-Telefone EE")> MostraTelefone1
            <ComponentModel.Description("A-Morada aluno")> MostraMoradaAluno
            <ComponentModel.Description("A-Telefone aluno")> MostraTelefone2
            <ComponentModel.Description("A-N.º doc aluno")> MostraNumDocAluno
            <ComponentModel.Description("A-Validade aluno")> MostraValidadeAluno
            <ComponentModel.Description("A-Email aluno")> MostraEmailAluno
            <ComponentModel.Description("F-Educação Moral e Religiosa")> MostraEMR
            <ComponentModel.Description("T-Transferência")> MostraTransferencia
            <ComponentModel.Description("S-Livre")> MostraAutorizacaoSaidaEscolaLivre
            <ComponentModel.Description("S-Último tempo")> MostraAutorizacaoSaidaEscolaUltimoTempo
            <ComponentModel.Description("S-Hora de almoço")> MostraAutorizacaoSaidaEscolaHoraAlmoco
            <ComponentModel.Description("S-Furos")> MostraAutorizacaoSaidaEscolaFuros
            <ComponentModel.Description("S-Intervalos")> MostraAutorizacaoSaidaEscolaIntervalos
            <ComponentModel.Description("S-Acompanhado")> MostraAutorizacaoSaidaEscolaAcompanhado
            <ComponentModel.Description("O-Boletim de vacinas")> MostraBoletimVacinasAtualizado
            <ComponentModel.Description("O-Ensino articulado")> MostraEnsinoArticulado
            <ComponentModel.Description("E-Atividades de enriquecimento curricular")> MostraAEC
            <ComponentModel.Description("E-Oferta de escola")> MostraOfertaEscola
            <ComponentModel.Description("E-Opções LE II")> MostraOpcaoLEII
            <ComponentModel.Description("E-Opções de curso")> MostraOpcaoCursoEDisciplinas
            <ComponentModel.Description("E-Tabela de disciplinas e observações")> MostraTabelaDeDisciplinas
            MostraValidacoes
        End Enum

        Public Class Disciplina

            Public Property Disciplina As String = ""
            Public Property Ano10 As String = ""
            Public Property Ano11 As String = ""
            Public Property Ano12 As String = ""
            Public Property Exame As String = ""
            Public Property Final As String = ""

        End Class

        Public Property NumProcesso As String

        Public Property OfertaEscola1 As String

        Public Property OfertaEscola2 As String

        Public Property OfertaEscola3 As String

        Public Property Parentesco As String

        Public Property ResidenciaAluno As String

        Public Property TelefoneAluno As String

        Public Property TelemovelAluno As String

        Public Property ContactoTelefonicoAluno As String

        Public Property TelefoneAtualizacaoDadosAluno As String

        Public Property TelemovelAtualizacaoDadosAluno As String

        Public Property ContactoTelefonicoAtualizacaoDadosAluno As String

        Public Property TelefoneEE As String

        Public Property TelemovelEE As String

        Public Property ContactoTelefonicoEE As String

        Public Property TextoRodape As String

        Public Property TituloTextoRodape As String

        Public Property Observacoes As String

        Public Property TituloObservacoes As String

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

        Public Property Curso10Ano1 As String

        Public Property Curso10Ano2 As String

        Public Property Curso10Ano3 As String

        Public Property Curso10Ano4 As String

        Public Property LinguaEstrangeira10Ano As String

        Public Property Disciplina1 As String

        Public Property Disciplina2 As String

        Public Property Disciplina3 As String

        Public Property IrmaoAFrequentar As String

        Public Property TemIrmaoNasEscolas As Boolean

        Public Property EscolaIrmao As String

        Public Property NomeIrmao As String

        Public Property AnoEscolaridadeIrmao As String

        Public Property IdadeIrmao As String

        Public Property EMRC As Boolean

        Public Property NomeOutraConfissao As String

        Public Property NaoTemEduMoralERelegiosa As Boolean

        Public Property TemEnsinoArticulado As String

        Public Property AreaArticulado As String

        Public Property DisciplinasDesejadasSecundario As System.Collections.Generic.List(Of Disciplina)

        Public Property mostraLE As Boolean

        Public Property ObservacoesDisSec As String

        Public Property ResidenciaAlunoAct As String

        Public Property TelefoneAlunoAct As String

        Public Property NumBIAct As String

        Public Property DataValidadeAct As String

        Public Property EmailAlunoAct As String

        Public Property TituloDT As String

        Public Property Livre As String

        Public Property UltimoTempo As String

        Public Property Furos As String

        Public Property Intervalos As String

        Public Property Acompanhado As String

        Public Property HoraAlmoco As String

        Public Property HoraAlmocoSegunda As String

        Public Property HoraAlmocoTerca As String

        Public Property HoraAlmocoQuarta As String

        Public Property HoraAlmocoQuinta As String

        Public Property HoraAlmocoSexta As String

        Public Property HoraAlmocoSabado As String

        Public Property TemFrances As String

        Public Property TemEspanhol As String

        Public Property TemAlemao As String

        Public Property TemRelCatolica As String

        Public Property TemRelOutraConfissao As String

        Public Property OutraConfissao As Boolean

        Public Property NaoTemOutraConfissao As String

        Public Property TemAtivEnriqEscolar As String

        Public Property NaoTemAtivEnriqEscolar As String

        Public Property TemBoletimVacAtual As String

        Public Property NaoTemBoletimVacAtual As String


    End Class

End Class
End Namespace
