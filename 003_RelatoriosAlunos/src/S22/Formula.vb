' Gathers into one mutable object everything a single student record sheet needs: identification
' fields, up to twelve numbered years of school, course, number, class and school-year text,
' per-year final-status fields, a list of per-subject grade rows and a list of transfer records.
' Beyond its constructor, which creates both lists, the object has no behaviour. A few read-only
' flags are recomputed from the stored text each time they are read. Callers may fill properties
' in any order and read the flags afterwards; the imported extensions supply the NullOrEmpty call
' those flags use.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.S22
Public Class Formula

    ''' <summary>
    ''' Starts False explicitly; nothing in this class sets it, so it changes only when a caller
    ''' assigns it.
    ''' </summary>
    Public Property IsSemDados As Boolean = False

    ''' <summary>
    ''' Backing store for TemPAT_PAA, set to True by the constructor, so the global flag starts on
    ''' while the per-year anoN_TemPAT_PAA Booleans start False.
    ''' </summary>
    Private _temPAT_PAA As Boolean

    ''' <summary>
    ''' Only the two collections are created here; every String property and Foto start as Nothing,
    ''' which matters for the derived flags below.
    ''' </summary>
    Public Sub New()
        ' Creating the list up front lets callers Add transfers straight away; assigning the
        ' property later replaces this instance.
        Transferencias = New List(Of Transferencia)

        ' Same for the grade rows: an empty list, not Nothing, so code that loops over Dados_ sees
        ' zero rows when no subject was added.
        Dados_ = New List(Of Dados)

        ' Default True; only the TemPAT_PAA setter changes it afterwards.
        _temPAT_PAA = True
    End Sub

#Region "Propriedades"

    ''' <summary>
    ''' Each Transferencia holds its own Data, Processo and Para text; list order is insertion
    ''' order, and no sorting or duplicate check happens here.
    ''' </summary>
    Public Property Transferencias As List(Of Transferencia)

    Public Property OcorrenciasDiversas As String
    Public Property Observacoes As String
    ''' <summary>
    ''' One Dados entry per Componente/Disciplina row, each row carrying the grades for all twelve
    ''' years side by side.
    ''' </summary>
    Public Property Dados_ As List(Of Dados)

    Public Property Nome As String
    Public Property Num_Processo As String
    Public Property Num_Descricao As String

    Public Property Pai_Aluno As String
    Public Property Mae_Aluno As String
    ''' <summary>
    ''' DataNascimento, like DataBI below, is kept as String, so no parsing or validation happens in
    ''' this class; the text is stored exactly as given.
    ''' </summary>
    Public Property DataNascimento As String

    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property NumBI As String
    Public Property DataBI As String

    Public Property ArqIdent As String
    Public Property EncEduc As String
    Public Property Morada As String
    Public Property CodigoPostal As String
    Public Property Telefone As String

    ''' <summary>
    ''' Raw bytes as assigned; no image format or size is checked here, and Nothing is accepted.
    ''' </summary>
    Public Property Foto As Byte()

    ''' <summary>
    ''' Recomputed on each read from ano4_Ano alone: it is True when the imported NullOrEmpty
    ''' extension does not report ano4_Ano as null or empty, so filling years 1 to 3 has no effect
    ''' on it.
    ''' </summary>
    Public ReadOnly Property aMaisDe3Disciplinas As Boolean
        Get
            Return Not ano4_Ano.NullOrEmpty
        End Get
    End Property

    ''' <summary>
    ''' Same pattern shifted by three years, looking only at ano7_Ano. For example, a record with
    ''' ano4_Ano and ano7_Ano set but ano10_Ano unset yields True here and in aMaisDe3Disciplinas
    ''' but False in aMaisDe9Disciplinas.
    ''' </summary>
    Public ReadOnly Property aMaisDe6Disciplinas As Boolean
        Get
            Return Not ano7_Ano.NullOrEmpty
        End Get
    End Property

    ''' <summary>
    ''' Looks only at ano10_Ano; nothing links the three flags to each other, so they can disagree
    ''' if years are filled out of order, for instance ano10_Ano set while ano4_Ano is unset.
    ''' </summary>
    Public ReadOnly Property aMaisDe9Disciplinas As Boolean
        Get
            Return Not ano10_Ano.NullOrEmpty
        End Get
    End Property

    ''' <summary>
    ''' True when OcorrenciasDiversas is Nothing or "", and False as soon as it holds any character,
    ''' including a single space; a freshly constructed object therefore reports True.
    ''' </summary>
    Public ReadOnly Property LinhasOcorrencias As Boolean
        Get
            Return String.IsNullOrEmpty(OcorrenciasDiversas)
        End Get
    End Property

    ''' <summary>
    ''' Mirrors LinhasOcorrencias for Observacoes: Nothing or "" gives True, any text gives False.
    ''' </summary>
    Public ReadOnly Property LinhasObservacoes As Boolean
        Get
            Return String.IsNullOrEmpty(Observacoes)
        End Get
    End Property

    ''' <summary>
    ''' Plain wrapper over _temPAT_PAA with no extra logic; it is independent of every
    ''' anoN_TemPAT_PAA and anoN_PAT_PAA value.
    ''' </summary>
    Public Property TemPAT_PAA As Boolean
        Get
            Return _temPAT_PAA
        End Get
        Set(value As Boolean)
            _temPAT_PAA = value
        End Set
    End Property

    ''' <summary>
    ''' Years are numbered 1 to 12, and each year has the same six text fields (Escola, Curso,
    ''' Numero, Ano, Turma, AnoLetivo) spread across separate groups; code that walks the years must
    ''' use the same number N in every group to read one year.
    ''' </summary>
    Public Property ano1_Escola As String

    Public Property ano2_Escola As String

    Public Property ano3_Escola As String

    Public Property ano4_Escola As String

    Public Property ano5_Escola As String

    Public Property ano6_Escola As String

    Public Property ano7_Escola As String

    Public Property ano8_Escola As String

    Public Property ano9_Escola As String

    Public Property ano10_Escola As String

    Public Property ano11_Escola As String

    Public Property ano12_Escola As String

    Public Property ano1_Curso As String

    Public Property ano2_Curso As String

    Public Property ano3_Curso As String

    Public Property ano4_Curso As String

    Public Property ano5_Curso As String

    Public Property ano6_Curso As String

    Public Property ano7_Curso As String

    Public Property ano8_Curso As String

    Public Property ano9_Curso As String

    Public Property ano10_Curso As String

    Public Property ano11_Curso As String

    Public Property ano12_Curso As String

    Public Property ano1_Numero As String

    Public Property ano2_Numero As String

    Public Property ano3_Numero As String

    Public Property ano4_Numero As String

    Public Property ano5_Numero As String

    Public Property ano6_Numero As String

    Public Property ano7_Numero As String

    Public Property ano8_Numero As String

    Public Property ano9_Numero As String

    Public Property ano10_Numero As String

    Public Property ano11_Numero As String

    Public Property ano12_Numero As String

    ''' <summary>
    ''' Among the anoN_Ano values, only ano4_Ano, ano7_Ano and ano10_Ano feed the three aMaisDe
    ''' flags; the other nine are only stored.
    ''' </summary>
    Public Property ano1_Ano As String

    Public Property ano2_Ano As String

    Public Property ano3_Ano As String

    Public Property ano4_Ano As String

    Public Property ano5_Ano As String

    Public Property ano6_Ano As String

    Public Property ano7_Ano As String

    Public Property ano8_Ano As String

    Public Property ano9_Ano As String

    Public Property ano10_Ano As String

    Public Property ano11_Ano As String

    Public Property ano12_Ano As String

    Public Property ano1_Turma As String

    Public Property ano2_Turma As String

    Public Property ano3_Turma As String

    Public Property ano4_Turma As String

    Public Property ano5_Turma As String

    Public Property ano6_Turma As String

    Public Property ano7_Turma As String

    Public Property ano8_Turma As String

    Public Property ano9_Turma As String

    Public Property ano10_Turma As String

    Public Property ano11_Turma As String

    Public Property ano12_Turma As String

    Public Property ano1_AnoLetivo As String

    Public Property ano2_AnoLetivo As String

    Public Property ano3_AnoLetivo As String

    Public Property ano4_AnoLetivo As String

    Public Property ano5_AnoLetivo As String

    Public Property ano6_AnoLetivo As String

    Public Property ano7_AnoLetivo As String

    Public Property ano8_AnoLetivo As String

    Public Property ano9_AnoLetivo As String

    Public Property ano10_AnoLetivo As String

    Public Property ano11_AnoLetivo As String

    Public Property ano12_AnoLetivo As String

    ''' <summary>
    ''' From here, each year N has four consecutive fields: PAT_PAA text, a TemPAT_PAA Boolean,
    ''' SituacaoFinalAluno and ChefeServicoAdmin.
    ''' </summary>
    Public Property ano1_PAT_PAA As String

    ''' <summary>
    ''' The per-year Boolean defaults to False and is never derived from ano1_PAT_PAA, so setting
    ''' the text does not turn it on.
    ''' </summary>
    Public Property ano1_TemPAT_PAA As Boolean

    Public Property ano1_SituacaoFinalAluno As String

    Public Property ano1_ChefeServicoAdmin As String

    Public Property ano2_PAT_PAA As String

    Public Property ano2_TemPAT_PAA As Boolean

    Public Property ano2_SituacaoFinalAluno As String

    Public Property ano2_ChefeServicoAdmin As String

    Public Property ano3_PAT_PAA As String

    Public Property ano3_TemPAT_PAA As Boolean

    Public Property ano3_SituacaoFinalAluno As String

    Public Property ano3_ChefeServicoAdmin As String

    Public Property ano4_PAT_PAA As String

    Public Property ano4_TemPAT_PAA As Boolean

    Public Property ano4_SituacaoFinalAluno As String

    Public Property ano4_ChefeServicoAdmin As String

    Public Property ano5_PAT_PAA As String

    Public Property ano5_TemPAT_PAA As Boolean

    Public Property ano5_SituacaoFinalAluno As String

    Public Property ano5_ChefeServicoAdmin As String

    Public Property ano6_PAT_PAA As String

    Public Property ano6_TemPAT_PAA As Boolean

    Public Property ano6_SituacaoFinalAluno As String

    Public Property ano6_ChefeServicoAdmin As String

    Public Property ano7_PAT_PAA As String

    Public Property ano7_TemPAT_PAA As Boolean

    Public Property ano7_SituacaoFinalAluno As String

    Public Property ano7_ChefeServicoAdmin As String

    Public Property ano8_PAT_PAA As String

    Public Property ano8_TemPAT_PAA As Boolean

    Public Property ano8_SituacaoFinalAluno As String

    Public Property ano8_ChefeServicoAdmin As String

    Public Property ano9_PAT_PAA As String

    Public Property ano9_TemPAT_PAA As Boolean

    Public Property ano9_SituacaoFinalAluno As String

    Public Property ano9_ChefeServicoAdmin As String

    Public Property ano10_PAT_PAA As String

    Public Property ano10_TemPAT_PAA As Boolean

    Public Property ano10_SituacaoFinalAluno As String

    Public Property ano10_ChefeServicoAdmin As String

    Public Property ano11_PAT_PAA As String

    Public Property ano11_TemPAT_PAA As Boolean

    Public Property ano11_SituacaoFinalAluno As String

    Public Property ano11_ChefeServicoAdmin As String

    Public Property ano12_PAT_PAA As String

    Public Property ano12_TemPAT_PAA As Boolean

    Public Property ano12_SituacaoFinalAluno As String

    ''' <summary>
    ''' Year 12 closes the per-year block; adding a thirteenth year would need new properties in
    ''' every group above and a matching Ano13 block in Dados.
    ''' </summary>
    Public Property ano12_ChefeServicoAdmin As String
#End Region

#Region "Classes"
    ''' <summary>
    ''' One grade row for a subject, stored flat rather than nested: after Componente and Disciplina
    ''' come twelve blocks of thirteen String fields, one block per year, 158 properties in all.
    ''' Every grade, absence count and exam reference is text, so blanks or non-numeric marks pass
    ''' through unchanged.
    ''' </summary>
    Public Class Dados

        Public Property Componente As String

        Public Property Disciplina As String

        ''' <summary>
        ''' Within each year the block order is three period marks, the annual mark, CIF, Faltas,
        ''' two exam phases each holding Classificacao, Livro and Folha, and finally CFD.
        ''' </summary>
        Public Property Ano1_ClassifFreq_Periodo1 As String

        Public Property Ano1_ClassifFreq_Periodo2 As String

        Public Property Ano1_ClassifFreq_Periodo3 As String

        Public Property Ano1_ClassifFreq_PeriodoAnual As String

        Public Property Ano1_CIF As String

        Public Property Ano1_Faltas As String

        ''' <summary>
        ''' Each exam phase keeps its mark and its Livro and Folha references as three separate
        ''' strings; nothing here ties them together or requires all three to be set.
        ''' </summary>
        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Folha As String

        ''' <summary>
        ''' Ends the year-1 block; the year-2 block below repeats the same thirteen names with the
        ''' Ano2 prefix.
        ''' </summary>
        Public Property Ano1_CFD As String

        Public Property Ano2_ClassifFreq_Periodo1 As String

        Public Property Ano2_ClassifFreq_Periodo2 As String

        Public Property Ano2_ClassifFreq_Periodo3 As String

        Public Property Ano2_ClassifFreq_PeriodoAnual As String

        Public Property Ano2_CIF As String

        Public Property Ano2_Faltas As String

        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano2_CFD As String

        Public Property Ano3_ClassifFreq_Periodo1 As String

        Public Property Ano3_ClassifFreq_Periodo2 As String

        Public Property Ano3_ClassifFreq_Periodo3 As String

        Public Property Ano3_ClassifFreq_PeriodoAnual As String

        Public Property Ano3_CIF As String

        Public Property Ano3_Faltas As String

        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano3_CFD As String

        Public Property Ano4_ClassifFreq_Periodo1 As String

        Public Property Ano4_ClassifFreq_Periodo2 As String

        Public Property Ano4_ClassifFreq_Periodo3 As String

        Public Property Ano4_ClassifFreq_PeriodoAnual As String

        Public Property Ano4_CIF As String

        Public Property Ano4_Faltas As String

        Public Property Ano4_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano4_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano4_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano4_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano4_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano4_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano4_CFD As String

        Public Property Ano5_ClassifFreq_Periodo1 As String

        Public Property Ano5_ClassifFreq_Periodo2 As String

        Public Property Ano5_ClassifFreq_Periodo3 As String

        Public Property Ano5_ClassifFreq_PeriodoAnual As String

        Public Property Ano5_CIF As String

        Public Property Ano5_Faltas As String

        Public Property Ano5_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano5_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano5_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano5_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano5_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano5_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano5_CFD As String

        Public Property Ano6_ClassifFreq_Periodo1 As String

        Public Property Ano6_ClassifFreq_Periodo2 As String

        Public Property Ano6_ClassifFreq_Periodo3 As String

        Public Property Ano6_ClassifFreq_PeriodoAnual As String

        Public Property Ano6_CIF As String

        Public Property Ano6_Faltas As String

        Public Property Ano6_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano6_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano6_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano6_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano6_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano6_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano6_CFD As String

        Public Property Ano7_ClassifFreq_Periodo1 As String

        Public Property Ano7_ClassifFreq_Periodo2 As String

        Public Property Ano7_ClassifFreq_Periodo3 As String

        Public Property Ano7_ClassifFreq_PeriodoAnual As String

        Public Property Ano7_CIF As String

        Public Property Ano7_Faltas As String

        Public Property Ano7_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano7_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano7_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano7_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano7_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano7_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano7_CFD As String

        Public Property Ano8_ClassifFreq_Periodo1 As String

        Public Property Ano8_ClassifFreq_Periodo2 As String

        Public Property Ano8_ClassifFreq_Periodo3 As String

        Public Property Ano8_ClassifFreq_PeriodoAnual As String

        Public Property Ano8_CIF As String

        Public Property Ano8_Faltas As String

        Public Property Ano8_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano8_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano8_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano8_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano8_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano8_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano8_CFD As String

        Public Property Ano9_ClassifFreq_Periodo1 As String

        Public Property Ano9_ClassifFreq_Periodo2 As String

        Public Property Ano9_ClassifFreq_Periodo3 As String

        Public Property Ano9_ClassifFreq_PeriodoAnual As String

        Public Property Ano9_CIF As String

        Public Property Ano9_Faltas As String

        Public Property Ano9_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano9_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano9_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano9_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano9_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano9_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano9_CFD As String

        Public Property Ano10_ClassifFreq_Periodo1 As String

        Public Property Ano10_ClassifFreq_Periodo2 As String

        Public Property Ano10_ClassifFreq_Periodo3 As String

        Public Property Ano10_ClassifFreq_PeriodoAnual As String

        Public Property Ano10_CIF As String

        Public Property Ano10_Faltas As String

        Public Property Ano10_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano10_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano10_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano10_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano10_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano10_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano10_CFD As String

        Public Property Ano11_ClassifFreq_Periodo1 As String

        Public Property Ano11_ClassifFreq_Periodo2 As String

        Public Property Ano11_ClassifFreq_Periodo3 As String

        Public Property Ano11_ClassifFreq_PeriodoAnual As String

        Public Property Ano11_CIF As String

        Public Property Ano11_Faltas As String

        Public Property Ano11_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano11_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano11_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano11_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano11_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano11_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano11_CFD As String

        ''' <summary>
        ''' The final block, Ano12, pairs by number with the ano12_ fields in Formula; neither class
        ''' checks that the years filled in a row match the years filled in Formula.
        ''' </summary>
        Public Property Ano12_ClassifFreq_Periodo1 As String

        Public Property Ano12_ClassifFreq_Periodo2 As String

        Public Property Ano12_ClassifFreq_Periodo3 As String

        Public Property Ano12_ClassifFreq_PeriodoAnual As String

        Public Property Ano12_CIF As String

        Public Property Ano12_Faltas As String

        Public Property Ano12_Exame_ProvaEquivFreq_1Fase_Classificacao As String

        Public Property Ano12_Exame_ProvaEquivFreq_1Fase_Livro As String

        Public Property Ano12_Exame_ProvaEquivFreq_1Fase_Folha As String

        Public Property Ano12_Exame_ProvaEquivFreq_2Fase_Classificacao As String

        Public Property Ano12_Exame_ProvaEquivFreq_2Fase_Livro As String

        Public Property Ano12_Exame_ProvaEquivFreq_2Fase_Folha As String

        Public Property Ano12_CFD As String
    End Class

    ''' <summary>
    ''' A transfer entry with three text fields; Data is a String, so its format is whatever the
    ''' caller supplies.
    ''' </summary>
    Public Class Transferencia
        Public Property Data As String

        Public Property Processo As String

        Public Property Para As String
    End Class
#End Region


End Class
End Namespace
