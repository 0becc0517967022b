' Declares the data that a Telerik report class carries alongside its layout. The nested Formula
' class is a flat set of values: mostly strings, some Booleans, a photo byte array and a list of
' Disciplina rows for a subject table. CamposRenovacao names the fields a form can show, each
' labelled by a Description attribute. ReportEnum numbers eleven subreports and then gives the
' same numbers a second set of names. Only Disciplina's constructor does any work, so nothing here
' keeps related values consistent with each other.
Imports MilaLia.Core
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports Telerik.Reporting.Processing
Imports System.ComponentModel

Namespace Relatorios.Alunos
Partial Public Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        ''' <summary>
        ''' Every Formula member is an auto-property with no logic. Until they are assigned, the
        ''' strings, Foto and the list read as Nothing, and the Booleans read as False.
        ''' </summary>
        Public Property NumProcesso As String
        Public Property OfertaEscola1 As String
        Public Property OfertaEscola2 As String
        Public Property OfertaEscola3 As String
        Public Property Parentesco As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property ContactoTelefonicoAluno As String
        ''' <summary>
        ''' The update variants of the student's phone fields are separate properties from the ones
        ''' above. Setting one group never changes the other.
        ''' </summary>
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
        ''' Holds the photo as raw bytes. It stays Nothing until a caller assigns an array.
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
        ''' The list itself is not created here, so it must be assigned before rows are added. Each
        ''' new row's columns start out empty through the Disciplina constructor.
        ''' </summary>
        Public Property DisciplinasDesejadasSecundario As List(Of Disciplina)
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
        ''' <summary>
        ''' Besides the general HoraAlmoco, there is one lunch-time string for each day from Monday
        ''' to Saturday, six in all. None of them is derived from another.
        ''' </summary>
        Public Property HoraAlmocoSegunda As String
        Public Property HoraAlmocoTerca As String
        Public Property HoraAlmocoQuarta As String
        Public Property HoraAlmocoQuinta As String
        Public Property HoraAlmocoSexta As String
        Public Property HoraAlmocoSabado As String
        ''' <summary>
        ''' The Tem and NaoTem flags are plain strings in independent pairs, so setting one does not
        ''' clear its partner. OutraConfissao, further down, is a Boolean among these strings.
        ''' </summary>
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

        Public Class Disciplina
            ''' <summary>
            ''' Fills all six columns with empty strings, so a freshly created row has no Nothing
            ''' values to trip string handling or binding.
            ''' </summary>
            Public Sub New()
                Me.Disciplina = ""
                Me.Ano10 = ""
                Me.Ano11 = ""
                Me.Ano12 = ""
                Me.Exame = ""
                Me.Final = ""
            End Sub

            ''' <summary>
            ''' One table row: the subject name, one column for each of years 10, 11 and 12, then
            ''' the exam and final columns.
            ''' </summary>
            Public Property Disciplina As String
            Public Property Ano10 As String
            Public Property Ano11 As String
            Public Property Ano12 As String
            Public Property Exame As String
            Public Property Final As String
        End Class

        ''' <summary>
        ''' Members take values 0 upward in declaration order, so MostraNome is 0 and
        ''' MostraValidacoes is 41. The single letter and hyphen are part of each Description text,
        ''' so reading the attribute for MostraNome returns "I-Nome" whole.
        ''' </summary>
        Public Enum CamposRenovacao
            <Description("I-Nome")> MostraNome
            <Description("I-Data nascimento")> MostraNascido
            <Description("I-N.º doc.")> MostraNumDoc
            <Description("I-Validade")> MostraDataValidade
            <Description("I-NISS")> MostraNISS
            <Description("I-NIF")> MostraNIF
            <Description("I-Freguesia")> MostraFreguesiaResidencia
            <Description("I-Pai")> MostraNomePai
            <Description("I-Mãe")> MostraNomeMae
            <Description("I-Morada")> MostraMorada
            <Description("I-Cód. postal")> MostraCodPostal
            <Description("I-Telefone")> MostraTelefone
            <Description("I-Email")> MostraEmail
            <Description("M-Situação")> MostraFrequenciaDaUltimaMatricula
            <Description("M-NEE")> NEE
            <Description("A-Enc. educação (EE)")> MostraEE
            <Description("A-Parentesco")> MostraParentesco
            <Description("A-Morada EE")> MostraMoradaEE
            <Description("A-Email EE")> MostraEmailEE
            <Description("A-NIF EE")> MostraNIFEE
            <Description("A-Telefone EE")> MostraTelefone1
            <Description("A-Morada aluno")> MostraMoradaAluno
            <Description("A-Telefone aluno")> MostraTelefone2
            <Description("A-N.º doc aluno")> MostraNumDocAluno
            <Description("A-Validade aluno")> MostraValidadeAluno
            <Description("A-Email aluno")> MostraEmailAluno
            <Description("F-Educação Moral e Religiosa")> MostraEMR
            <Description("T-Transferência")> MostraTransferencia
            <Description("S-Livre")> MostraAutorizacaoSaidaEscolaLivre
            <Description("S-Último tempo")> MostraAutorizacaoSaidaEscolaUltimoTempo
            <Description("S-Hora de almoço")> MostraAutorizacaoSaidaEscolaHoraAlmoco
            <Description("S-Furos")> MostraAutorizacaoSaidaEscolaFuros
            <Description("S-Intervalos")> MostraAutorizacaoSaidaEscolaIntervalos
            <Description("S-Acompanhado")> MostraAutorizacaoSaidaEscolaAcompanhado
            <Description("O-Boletim de vacinas")> MostraBoletimVacinasAtualizado
            <Description("O-Ensino articulado")> MostraEnsinoArticulado
            <Description("E-Atividades de enriquecimento curricular")> MostraAEC
            <Description("E-Oferta de escola")> MostraOfertaEscola
            <Description("E-Opções LE II")> MostraOpcaoLEII
            <Description("E-Opções de curso")> MostraOpcaoCursoEDisciplinas
            <Description("E-Tabela de disciplinas e observações")> MostraTabelaDeDisciplinas
            ''' <summary>
            ''' Unlike every member above it, this one has no Description attribute. A reflection
            ''' lookup for its label finds none, and code reading labels must handle that case.
            ''' </summary>
            MostraValidacoes
        End Enum

        ''' <summary>
        ''' The first eleven members run from 0 for SubReportIdAluno to 10 for SubReportOutrosDados.
        ''' </summary>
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
            EBB00DadosAluno = SubReportIdAluno
            DadosAct = SubReportActualizaDados
            CursoPretend = SubReportCursoPretendido
            DisciplinasOption = SubReportDisciplinaOpcionais
            ''' <summary>
            ''' The aliases copy values rather than add new ones. For example, AtvExtra is 7, the
            ''' same number as SubReportDisciplinaSecundario, and AutorizacaoSaidaExtracurricular is
            ''' 9. Because two names share each value, ToString or Enum.GetName may return either
            ''' name, so compare values, not names.
            ''' </summary>
            AtvExtra = SubReportDisciplinaSecundario
            HistMatricula = SubReportSitMatricula
            MudancaEstab = SubReportMudancaEscola
            DisFacultativas = SubReportFreqFacultativa
            Questionario = SubReportQuestionario
            OutrosDados = SubReportOutrosDados
            AutorizacaoSaidaExtracurricular = SubReportAutorizacaoSaida
        End Enum
    End Class

End Class
End Namespace
