' Fills a report from a Formula data object and the subreports it carries, then binds that object
' as the report's data source. SetFormula does the work in a set order. It fills the footer date,
' merges phone numbers into contact fields on the Formula, and builds the HTML "Frequentou" line.
' It then attaches each optional subreport through Utils.SetSubReport, assigns the DataSource, and
' only then may pass section lists to Utils.SetWhiteSpaceA4. The nested Formula constructor
' supplies defaults, so the sub-formulas and language strings start non-Nothing.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos
Partial Public Class EB017
    ''' <summary>
    ''' Utils.SetDadosComuns runs after InitializeComponent, so the designer-created sections and
    ''' controls already exist when it receives the report.
    ''' </summary>
    Sub New()
        ' Esta chamada é requerida pelo designer.
        InitializeComponent()

        ' Adicione quaisquer inicializações após a chamada InitializeComponent().
        Call Utils.SetDadosComuns(Me)
    End Sub

    Sub SetFormula(form As EB017.Formula, ByVal toDocx As Boolean)
        ' With no footer date supplied, today's date is shown as day-month-year with hyphens; a
        ' supplied value is used as is, with no reformatting.
        If String.IsNullOrEmpty(form.DataRodape) Then
            txtData.Value = Now.ToString("dd-MM-yyyy")
        Else
            txtData.Value = form.DataRodape
        End If

        ' Each contact line takes whichever number is present, or joins both as "telefone /
        ' telemovel", for example "21 / 91". If both are empty, the result is whichever empty
        ' value the last branch copies.
        If String.IsNullOrEmpty(form.TelefoneAluno) Then form.ContactoTelefonicoAluno = form.TelemovelAluno Else If String.IsNullOrEmpty(form.TelemovelAluno) Then form.ContactoTelefonicoAluno = form.TelefoneAluno Else form.ContactoTelefonicoAluno = form.TelefoneAluno + " / " + form.TelemovelAluno
        If String.IsNullOrEmpty(form.TelefoneAtualizacaoDadosAluno) Then form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelemovelAtualizacaoDadosAluno Else If String.IsNullOrEmpty(form.TelemovelAtualizacaoDadosAluno) Then form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelefoneAtualizacaoDadosAluno Else form.ContactoTelefonicoAtualizacaoDadosAluno = form.TelefoneAtualizacaoDadosAluno + " / " + form.TelemovelAtualizacaoDadosAluno
        ' The tests run in the reverse order here, but when both numbers exist the telefone still
        ' comes first in the joined text.
        If String.IsNullOrEmpty(form.TelemovelEE) Then form.ContactoTelefonicoEE = form.TelefoneEE Else If String.IsNullOrEmpty(form.TelefoneEE) Then form.ContactoTelefonicoEE = form.TelemovelEE Else form.ContactoTelefonicoEE = form.TelefoneEE + " / " + form.TelemovelEE

        ' When MostraLE is False, placeholder {3} gets an empty string, so the sentence ends after
        ' the class. The class and language names go through Utils.ToHtml; the year values are
        ' inserted as given.
        txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong> {3}".FormatWith(form.AnoLectivo, form.AnoAnterior, Utils.ToHtml(form.TurmaAnterior), If(form.MostraLE, ": Língua Estrangeira I - <strong>" & Utils.ToHtml(form.LEI) & "</strong>", ""))
        ' The second language is added only when the first-language text was also shown and a
        ' value exists.
        If form.MostraLE AndAlso Not String.IsNullOrEmpty(form.LEII) Then txtFrequentou.Value += " / Língua Estrangeira II - <strong>" & Utils.ToHtml(form.LEII) & "</strong>"
        If Not form.MostraAnoTurma Then form.AnoSeguinte = ""

        SetSubReportDisciplinaFacultativa(form.EducacaoMoralReligiosa)
        SetSubReportBoletimVacinas()
        If Not form.SuprimeAutorizacaoSaidaEscola Then SetSubReportAutorizacaoSaidaEscola(form.AutorizacaoSaida)
        If Not form.Vocacional Then SetSubReportEnsinoArticulado(form.EnsinoArticulado)
        If form.MudarDeEscola Then SetSubReportMudancaEscola(form)

        ' Every change made to form above happens before it becomes the data source.
        MyBase.DataSource = form

        ' The whitespace layout below applies only to the student/guardian-data-only variant.
        If Not form.ApenasDadosAlunoEE Then Return

        ' These section lists must be kept in step by hand when sections are added or renamed in
        ' the designer.
        Utils.SetWhiteSpaceA4(Me, {pageHeaderSection1, groupHeaderSection, groupFooterSection, pageFooterSection1, groupHeaderSection2},
            {groupHeaderSection1, groupHeaderSection3, groupHeaderSection4, groupHeaderSection5, detail,
             groupFooterSection5, groupFooterSection4, groupFooterSection3, groupFooterSection10, groupFooterSection2, groupFooterSection1, groupHeaderSection8, groupFooterSection8, groupFooterSection9}, groupToWhitePage)

    End Sub

    Private Sub SetSubReportMudancaEscola(d As EB017.Formula)
        ' The ten arguments are positional and must follow the SubMudancaEscola.Formula
        ' constructor's order.
        Dim c As New SubMudancaEscola.Formula(d.NomeEscola1, d.NomeEscola2, d.NomeEscola3, d.NomeEscola4, d.NomeEscola5, d.IrmaoAFrequentarEscola, d.IdadeIrmao, d.NomeIrmao, d.EscolaIrmao, d.AnoEscolariedadeIrmao)
        Dim r As New SubMudancaEscola
        r.SetFormula(c)
        Call Utils.SetSubReport(subReportMudancaEscola, r)
    End Sub

    Private Sub SetSubReportBoletimVacinas()
        ' This subreport needs no data and is attached on every call.
        Call Utils.SetSubReport(subBoletimVacinas, New SubBoletimVacinas)
    End Sub

    Private Sub SetSubReportDisciplinaFacultativa(ByVal d As SubEducacaoMoralReligiosa.Formula)
        Dim DisciplinaFacultativa As New SubEducacaoMoralReligiosa
        DisciplinaFacultativa.SetFormula(d)
        Call Utils.SetSubReport(subReportDisciplinaFacultativa, DisciplinaFacultativa)
    End Sub

    Private Sub SetSubReportAutorizacaoSaidaEscola(form As SubAutorizacaoSaidaDaEscola.Formula)
        Dim AutorizacaoSaidaDaEscola As New SubAutorizacaoSaidaDaEscola
        AutorizacaoSaidaDaEscola.SetFormula(form)
        Call Utils.SetSubReport(SubReportAutorizacaoSaidaDaEscola, AutorizacaoSaidaDaEscola)
    End Sub

    Private Sub SetSubReportEnsinoArticulado(form As SubEnsinoArticulado.Formula)
        Dim ensinoArticulado As New SubEnsinoArticulado
        ensinoArticulado.SetFormula(form)
        Call Utils.SetSubReport(Me.subEnsinoArticulado, ensinoArticulado)
    End Sub

End Class

Partial Class EB017
    Partial Public Class Formula
        ''' <summary>
        ''' MudarDeEscola defaults to True, so the school-change subreport is attached unless a
        ''' caller clears it.
        ''' </summary>
        Public Sub New()
            Id = "EB017"
            AutorizacaoSaida = New SubAutorizacaoSaidaDaEscola.Formula
            EducacaoMoralReligiosa = New SubEducacaoMoralReligiosa.Formula
            LEI = ""
            LEII = ""
            BoletimNoTitulo = True
            Comentario = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
            MudarDeEscola = True
            TituloTextoRodape = "Deve juntar a este impresso:"
            TituloObservacoes = "Observações:"
            EnsinoArticulado = New SubEnsinoArticulado.Formula
            SuprimeMoral = False
        End Sub

        Public Property Id As String

        ''' <summary>
        ''' Computed on each read: False as soon as either QuartoAno or OpoCidAno is True.
        ''' </summary>
        Public ReadOnly Property MostraLE As Boolean
            Get
                Return Not QuartoAno AndAlso Not OpoCidAno
            End Get
        End Property

        Public Property AutorizacaoSaida As SubAutorizacaoSaidaDaEscola.Formula
        Public Property SuprimeAutorizacaoSaidaEscola As Boolean

        Property EducacaoMoralReligiosa As SubEducacaoMoralReligiosa.Formula
        Property Ingles As Boolean
        Property Frances As Boolean
        Property Espanhol As Boolean
        Property Alemao As Boolean

        Property LEI As String
        Property LEII As String
        Property AnoAnterior As String
        Property AnoLectivo As String
        Property AnoLectivoSeguinte As String
        Property AnoSeguinte As String

        Property BoletimNoTitulo As Boolean
        Property Comentario As String
        Property DataNascimento As String
    End Class
End Class
End Namespace
