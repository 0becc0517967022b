' Defines, inside the partial EBBM00 report that derives from the Telerik Reporting Report class,
' a nested Formula class that carries the values a student report shows, together with a row type
' for secondary-school subjects and two integer enums. Formula has no logic of its own: a caller
' assigns its auto-properties and the report reads them back, so the only order needed is to set
' values before they are read. CamposRenovacao lists switchable fields, most tagged with a
' Description text. ReportEnum numbers the sub-reports and gives each a second name with the same
' value.
Namespace Relatorios.Alunos
Partial Public Class EBBM00
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        ''' <summary>
        ''' Every property here is auto-implemented with no initializer, so Strings and Foto start
        ''' as Nothing and Booleans as False until assigned; code reading a field that was never set
        ''' has to handle Nothing.
        ''' </summary>
        Public Property NomePai As String
        Public Property NumBI As String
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
        ''' <summary>
        ''' The photo is held as a raw byte array and stays Nothing when no image is assigned, so
        ''' anything that decodes it has to check for that first.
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
        ''' <summary>
        ''' The list is not created here, so it is Nothing until a caller assigns one; adding
        ''' Disciplina rows before that raises a NullReferenceException.
        ''' </summary>
        Public Property DisciplinasDesejadasSecundario As List(Of EBBM00.Formula.Disciplina)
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
        Public Property EFinanciado As Boolean

        ''' <summary>
        ''' One row of the secondary-subject table, with Disciplina, Ano10, Ano11, Ano12, Exame and
        ''' Final as text columns.
        ''' </summary>
        Public Class Disciplina

            ''' <summary>
            ''' Sets every column to an empty string so a new row never holds Nothing, letting the
            ''' report bind or concatenate its columns without null checks.
            ''' </summary>
            Public Sub New()
                Me.Disciplina = ""
                Me.Ano10 = ""
                Me.Ano11 = ""
                Me.Ano12 = ""
                Me.Exame = ""
                Me.Final = ""
            End Sub

            Public Property Disciplina As String
            Public Property Ano10 As String
            Public Property Ano11 As String
            Public Property Ano12 As String
            Public Property Exame As String
            Public Property Final As String
        End Class


        ''' <summary>
        ''' The Description attribute from System.ComponentModel attaches display text that can be
        ''' read through reflection; each text starts with a one-letter group code and a hyphen,
        ''' such as I- or S-, so related members can be sorted and grouped by that prefix.
        ''' </summary>
        Public Enum CamposRenovacao As Integer
            <System.ComponentModel.Description("I-Nome")>               MostraNome = 0
            <System.ComponentModel.Description("I-Data nascimento")>    MostraNascido = 1
            <System.ComponentModel.Description("I-N.º doc.")>           MostraNumDoc = 2
            ''' <summary>
            ''' Only the first three members carry explicit numbers; from here each member takes the
            ''' previous value plus one, so MostraDataValidade is 3, MostraEmail 12 and
            ''' MostraTabelaDeDisciplinas 40. Inserting or reordering a member shifts every later
            ''' value, which changes what any stored integer refers to.
            ''' </summary>
            <System.ComponentModel.Description("I-Validade")> MostraDataValidade
            <System.ComponentModel.Description("I-NISS")> MostraNISS
            <System.ComponentModel.Description("I-NIF")> MostraNIF
            <System.ComponentModel.Description("I-Freguesia")> MostraFreguesiaResidencia
            <System.ComponentModel.Description("I-Pai")> MostraNomePai
            <System.ComponentModel.Description("I-Mãe")> MostraNomeMae
            <System.ComponentModel.Description("I-Morada")> MostraMorada
            <System.ComponentModel.Description("I-Cód. postal")> MostraCodPostal
            <System.ComponentModel.Description("I-Telefone")> MostraTelefone
            <System.ComponentModel.Description("I-Email")> MostraEmail

            <System.ComponentModel.Description("M-Situação")> MostraFrequenciaDaUltimaMatricula
            <System.ComponentModel.Description("M-NEE")> NEE

            <System.ComponentModel.Description("A-Enc. educação (EE)")> MostraEE
            <System.ComponentModel.Description("A-Parentesco")> MostraParentesco
            <System.ComponentModel.Description("A-Morada EE")> MostraMoradaEE
            <System.ComponentModel.Description("A-Email EE")> MostraEmailEE
            <System.ComponentModel.Description("A-NIF EE")> MostraNIFEE
            <System.ComponentModel.Description("A-Telefone EE")> MostraTelefone1
            <System.ComponentModel.Description("A-Morada aluno")> MostraMoradaAluno
            <System.ComponentModel.Description("A-Telefone aluno")> MostraTelefone2
            <System.ComponentModel.Description("A-N.º doc aluno")> MostraNumDocAluno
            <System.ComponentModel.Description("A-Validade aluno")> MostraValidadeAluno
            <System.ComponentModel.Description("A-Email aluno")> MostraEmailAluno

            <System.ComponentModel.Description("F-Educação Moral e Religiosa")> MostraEMR


            <System.ComponentModel.Description("T-Transferência")> MostraTransferencia
            <System.ComponentModel.Description("S-Livre")> MostraAutorizacaoSaidaEscolaLivre
            <System.ComponentModel.Description("S-Último tempo")> MostraAutorizacaoSaidaEscolaUltimoTempo
            <System.ComponentModel.Description("S-Hora de almoço")> MostraAutorizacaoSaidaEscolaHoraAlmoco
            <System.ComponentModel.Description("S-Furos")> MostraAutorizacaoSaidaEscolaFuros
            <System.ComponentModel.Description("S-Intervalos")> MostraAutorizacaoSaidaEscolaIntervalos
            <System.ComponentModel.Description("S-Acompanhado")> MostraAutorizacaoSaidaEscolaAcompanhado

            <System.ComponentModel.Description("O-Boletim de vacinas")> MostraBoletimVacinasAtualizado
            <System.ComponentModel.Description("O-Ensino articulado")> MostraEnsinoArticulado

            <System.ComponentModel.Description("E-Atividades de enriquecimento curricular")> MostraAEC
            <System.ComponentModel.Description("E-Oferta de escola")> MostraOfertaEscola
            <System.ComponentModel.Description("E-Opções LE II")> MostraOpcaoLEII
            <System.ComponentModel.Description("E-Opções de curso")> MostraOpcaoCursoEDisciplinas
            <System.ComponentModel.Description("E-Tabela de disciplinas e observações")> MostraTabelaDeDisciplinas
            ''' <summary>
            ''' MostraValidacoes has no Description attribute, unlike the members above it, and
            ''' takes the value 41; code that reads descriptions has to allow for a member without
            ''' one.
            ''' </summary>
            MostraValidacoes
            ' Members the report's code uses by these names.
            pAEC
            ''' <summary>
            ''' Like pAEC at 42, these members have no explicit values or descriptions and keep
            ''' counting upward, ending with pValidacoes at 83; they are separate values, not
            ''' aliases of the Mostra members, so Enum.GetValues returns them too.
            ''' </summary>
            pVacinas
            PCP
            PDataValidade
            PNomeEE
            PEmail
            PEmailAlunoAct
            PEmailEE
            pEMR
            pEnsinoArticulado
            PFregResidencia
            PFreq
            PMorada
            PMoradaAluno
            PMoradaEE
            PNascido
            PNIF
            PNifEE
            PNiSS
            PNome
            PMae
            PPAi
            PNDoc
            PDocAluno
            pOfertaEscola
            pCursoPret
            pLeII
            PParantesco
            pDisciplinasSec
            PTelefone
            PTelefEE
            PTelefoneAluno
            pMudarEscola
            PDataValiDocAlunoAct
            pNEE
            ''' <summary>
            ''' The panel names are ordinary members as well and get their own numbers, Panel15
            ''' being 77.
            ''' </summary>
            Panel15
            Panel13
            Panel11
            Panel14
            Panel7
            Panel9
            pValidacoes
        End Enum

        ''' <summary>
        ''' Numbers the sub-reports in declaration order, from SubReportIdAluno at 0 to
        ''' SubReportOutrosDados at 10.
        ''' </summary>
        Public Enum ReportEnum As Integer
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
            identificcao = SubReportIdAluno
            ''' <summary>
            ''' Each alias is set equal to an existing member instead of adding a value, so
            ''' AreaCurricularExtra and SubReportDisciplinaSecundario are both 7 and compare equal.
            ''' Because two names share one value, ToString or Enum.GetName on such a value may
            ''' return either name, so code should compare values, not names.
            ''' </summary>
            ActividadesProfissionais = SubReportActualizaDados
            Pretendidas = SubReportCursoPretendido
            DisciplinasOpcionais = SubReportDisciplinaOpcionais
            AreaCurricularExtra = SubReportDisciplinaSecundario
            SituacaoFinal = SubReportSitMatricula
            MudancaEscola = SubReportMudancaEscola
            FrequenciaFacultativa = SubReportFreqFacultativa
            Questionarios = SubReportQuestionario
            OutrosDados = SubReportOutrosDados
            ''' <summary>
            ''' AutorizacaoSaidaExtra equals SubReportAutorizacaoSaida at 9, which leaves the enum
            ''' with eleven distinct values even though it declares twenty-two names.
            ''' </summary>
            AutorizacaoSaidaExtra = SubReportAutorizacaoSaida
        End Enum


    End Class

End Class
End Namespace
