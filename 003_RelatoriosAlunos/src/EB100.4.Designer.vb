Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB100
    Inherits Telerik.Reporting.Report
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNrSigo As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents Shape10 As Telerik.Reporting.Shape
    Private WithEvents Shape11 As Telerik.Reporting.Shape
    Private WithEvents Shape12 As Telerik.Reporting.Shape
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox63 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetFormula(form As EB100.Formula, Optional toDocx As Boolean = False)
        If String.IsNullOrEmpty(form.DataRodape) Then
            txtData.Value = Now.ToString("dd-MM-yyyy")
        Else
            txtData.Value = form.DataRodape
        End If

        Dim estadoFrequencia As String = If(form.Transitou, "Concluiu", "Frequentou")
        If form.Frequenta.NullOrEmpty() Then form.Frequenta = estadoFrequencia

        txtAnoLetivoSeguinte.Value = form.AnoLetivoSeguinte
        txtComentario.Value = form.Comentario
        txtDataNascimento.Value = form.DataNascimento
        txtEmail.Value = form.Email
        txtNaturalidade.Value = form.Naturalidade
        txtNomeAluno.Value = form.NomeAluno
        txtNomeMae.Value = form.NomeMae
        txtNomePai.Value = form.NomePai
        txtNumBI.Value = form.NumBI
        txtValidadeBI.Value = form.DataValidadeBI
        txtNISS.Value = form.NISS
        txtNIF.Value = form.NIF
        txtNumProcesso.Value = form.NumProcesso
        txtResidenciaAluno.Value = form.ResidenciaAluno

        If String.IsNullOrEmpty(form.TelefoneAluno) Then
            form.ContactoTelefonicoAluno = form.TelemovelAluno
        ElseIf String.IsNullOrEmpty(form.TelemovelAluno) Then
            form.ContactoTelefonicoAluno = form.TelefoneAluno
        Else
            form.ContactoTelefonicoAluno = form.TelefoneAluno & "/" & form.TelemovelAluno
        End If

        If String.IsNullOrEmpty(form.TelefoneAlunoNovoAtualizacaoDados) Then
            form.ContactoTelefonicoAlunoNovoAtualizacaoDados = form.TelemovelAlunoNovoAtualizacaoDados
        ElseIf String.IsNullOrEmpty(form.TelemovelAlunoNovoAtualizacaoDados) Then
            form.ContactoTelefonicoAlunoNovoAtualizacaoDados = form.TelefoneAlunoNovoAtualizacaoDados
        Else
            form.ContactoTelefonicoAlunoNovoAtualizacaoDados = form.TelefoneAlunoNovoAtualizacaoDados & " / " & form.TelemovelAlunoNovoAtualizacaoDados
        End If

        If String.IsNullOrEmpty(form.TelemovelEncNovo) Then
            form.ContactoTelefonicoEncNovo = form.TelefoneEncNovo
        ElseIf String.IsNullOrEmpty(form.TelefoneEncNovo) Then
            form.ContactoTelefonicoEncNovo = form.TelemovelEncNovo
        Else
            form.ContactoTelefonicoEncNovo = form.TelefoneEncNovo & " / " & form.TelemovelEncNovo
        End If

        txtTelefoneAluno.Value = form.ContactoTelefonicoAluno

        Dim textoTransitou As String = "{0} em {1} o <strong>{2}</strong> Ano, Turma <strong>{3}</strong>: Língua Estrangeira I - <strong>{4}</strong> / Língua Estrangeira II - <strong>{5}</strong>"
        txtTransitou.Value = textoTransitou.FormatWith(New Object() {form.Frequenta, form.AnoLetivo, form.AnoAnterior, Utils.ToHtml(form.TurmaAnterior), form.LEI, form.LEII})

        txtNrSigo.Value = form.NRSigo

        If form.MostrarDadosAnoSeguinte Then SetSubReportDisciplinaFacultativa(form.EducacaoMoralReligiosa)
        If Not form.SuprimeAutorizacaoSaidaEscola Then SetSubReportAutorizacaoSaidaEscola(form.AutorizacaoSaida)
        If Not form.SuprimeEnsinoArticulado Then SetSubReportEnsinoArticulado(form.EnsinoArticulado)
        SetSubReportMudancaEscola(form)
        SetSubReportBoletimVacinas()

        Me.DataSource = form

        If Not form.ApenasDadosAlunoEE Then Return

        Dim seccoesVisiveis As Telerik.Reporting.ReportSectionBase() = New Telerik.Reporting.ReportSectionBase() {pageHeaderSection1, ReportHeaderSection1, pageFooterSection1, groupHeaderSection, groupFooterSection2}
        Dim seccoesOcultas As Telerik.Reporting.ReportSectionBase() = New Telerik.Reporting.ReportSectionBase() {groupHeaderSection1, detail, groupFooterSection1, groupFooterSection, groupFooterSection5, groupFooterSection7, groupFooterSection4, groupFooterSection6, groupFooterSection9}
        Utils.SetWhiteSpaceA4(Me, seccoesVisiveis, seccoesOcultas, groupToWhitePage)
    End Sub

    Private Sub SetSubReportMudancaEscola(form As EB100.Formula)
        Dim formulaMudanca As New SubMudancaEscola.Formula(form.Escola1, form.Escola2, form.Escola3, form.Escola4, form.Escola5, form.TemIrmaoNasEscolas, form.IdadeIrmao, form.NomeIrmao, form.EscolaIrmao, form.AnoEscolaridadeIrmao)
        Dim relatorio As New SubMudancaEscola()
        relatorio.SetFormula(formulaMudanca)
        Utils.SetSubReport(subReportMudancaEscola, relatorio)
    End Sub

    Private Sub SetSubReportBoletimVacinas()
        Utils.SetSubReport(subBoletimVacinas, New SubBoletimVacinas())
    End Sub

    Private Sub SetSubReportEnsinoArticulado(form As SubEnsinoArticulado.Formula)
        Dim relatorio As New SubEnsinoArticulado()
        relatorio.SetFormula(form)
        Utils.SetSubReport(subEnsinoArticulado, relatorio)
    End Sub

    Private Sub SetSubReportDisciplinaFacultativa(form As SubEducacaoMoralReligiosa.Formula)
        Dim relatorio As New SubEducacaoMoralReligiosa()
        relatorio.SetFormula(form)
        Utils.SetSubReport(subReportDisciplinaFacultativa, relatorio)
    End Sub

    Private Sub SetSubReportAutorizacaoSaidaEscola(form As SubAutorizacaoSaidaDaEscola.Formula)
        Dim relatorio As New SubAutorizacaoSaidaDaEscola()
        relatorio.SetFormula(form)
        Utils.SetSubReport(subAutorizacaoSaidaEscola, relatorio)
    End Sub
End Class
End Namespace
