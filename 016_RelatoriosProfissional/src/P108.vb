' Builds a Telerik report for a student's enrolment renewal form. The constructor fills the course
' header from a Construtor. SetToReport then takes a Formula: it binds the Formula as the report's
' data source and attaches sub-reports for the framing legend, the guardian's consents and two
' contact tables, one for the student and one for the guardian. SetToReport must run after
' construction, and the flags in Formula decide which optional parts stay visible.
Imports System.Drawing
Imports MilaLia.Core.Extensions
Imports Relatorios.SubTabelaRenovacaoMatricula

Partial Public Class P108
    Inherits Telerik.Reporting.Report

    Private WithEvents SubReportConsentimentos As Telerik.Reporting.SubReport
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This placeholder and SubReportLegendaEnquadramento1 both receive the same SubLegenda
    ''' instance, so the legend can appear in two places.
    ''' </summary>
    Private WithEvents SubReportLegendaEnquadramento As Telerik.Reporting.SubReport
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents SubReportLegendaEnquadramento1 As Telerik.Reporting.SubReport


#Region "Construtores"

    ''' <summary>
    ''' Holds only header text, which is read once in the constructor.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class

    ''' <summary>
    ''' Becomes the report's DataSource, so report expressions bind to these property names;
    ''' SetToReport also reads it to build the sub-reports.
    ''' </summary>
    Public Class Formula
        Public Property MostraLicenciamento As Boolean
        Public Property MostraAutorizacaoSaida As Boolean
        Public Property Foto As Image
        Public Property AnoLetivo As String

        Public Property NumProcesso As String
        Public Property NumeroSigo As String

        Public Property NomeAluno As String
        Public Property Ano As String
        Public Property Turma As String

        Public Property AnoLetivoSeguinte As String
        Public Property AnoLetivoCorrente As String

        Public Property ResidenciaAluno As String
        Public Property LocalidadeAluno As String
        Public Property TelefoneAluno As String
        Public Property TelemovelAluno As String
        Public Property EmailAluno As String

        Public Property NomeEE As String
        Public Property ParentescoEE As String
        Public Property ResidenciaEE As String
        Public Property LocalidadeEE As String
        Public Property TelefoneEE As String
        Public Property TelemovelEE As String
        Public Property EmailEE As String
        Public Property Observacoes As String
        ''' <summary>
        ''' True only when Observacoes contains a non-whitespace character; null, "" and "   " all
        ''' give False.
        ''' </summary>
        Public ReadOnly Property TemObservacoes As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(Observacoes)
            End Get
        End Property

        ''' <summary>
        ''' The report uses this default signature line unless the caller assigns another text.
        ''' </summary>
        Public Property DescricaoQuemAssina As String = "O(A) Diretor(a) de Turma: _______________________________"
        Public Property EnquadramentoEE As String
        ''' <summary>
        ''' Starts as an empty list, so SetSubReportConsentimentos gets a non-null list when the
        ''' caller adds no consents.
        ''' </summary>
        Public Property ConsentimentosEE As List(Of SubConsentimentos.Consentimento) = New List(Of SubConsentimentos.Consentimento)
        Public Property MostraEnquadramento As Boolean
        Public Property MostraConsentimentos As Boolean

        ''' <summary>
        ''' Also starts empty so the legend sub-report never receives null; LegendaFolhaSeparada
        ''' defaults to True.
        ''' </summary>
        Public Property LegendaEnquadramento As List(Of SubLegenda.Legenda) = New List(Of SubLegenda.Legenda)
        Public Property LegendaFolhaSeparada As Boolean = True
    End Class

#End Region

    Public Sub New(ByVal dados As Construtor)
        MyBase.New()
        InitializeComponent()
        Call Utils.SetDadosComuns(Me)
        ' Joins course name and years with " - ", e.g. "Gestão" and "A-B" give "Gestão - A-B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
    End Sub

    Private Sub SetSubReportLegendaEnquadramento(ByVal legendas As List(Of SubLegenda.Legenda))
        ' A single SubLegenda with the caption "Enquadramento" is built and then assigned to both
        ' legend placeholders.
        Dim _subReport As SubLegenda = New SubLegenda
        _subReport.SetLegenda("Enquadramento", legendas)
        Call Utils.SetSubReport(SubReportLegendaEnquadramento, _subReport)
        Call Utils.SetSubReport(SubReportLegendaEnquadramento1, _subReport)
    End Sub

    Private Sub SetSubReportConsentimentos(ByVal consentimentos As List(Of SubConsentimentos.Consentimento))
        Dim _subReport As SubConsentimentos = New SubConsentimentos
        _subReport.SetConsentimentos(consentimentos)
        Call Utils.SetSubReport(SubReportConsentimentos, _subReport)
    End Sub

    Public Sub SetToReport(ByVal form As Formula)

        ' When framing is off, the whole groupFooterSection4 is hidden, not only the legend
        ' sub-report, and no legend is built.
        If form.MostraEnquadramento Then
            Call SetSubReportLegendaEnquadramento(form.LegendaEnquadramento)
        Else
            groupFooterSection4.Visible = False
        End If
        ' When consents are off, only the sub-report control is hidden and no SubConsentimentos is
        ' created.
        If form.MostraConsentimentos Then
            Call SetSubReportConsentimentos(form.ConsentimentosEE)
        Else
            SubReportConsentimentos.Visible = False
        End If

        Me.DataSource = form

        ' The contact tables are built from the same Formula after it is bound; each one gets its
        ' own Dados and sub-report.
        Call SetSubReportTabelaRenovacaoMatriculaAluno(form)
        Call SetSubReportTabelaRenovacaoMatriculaEE(form)

    End Sub

    Private Sub SetSubReportTabelaRenovacaoMatriculaAluno(form As Formula)
        Dim listaDadosAluno As New List(Of Dados.DescricaoValor)
        ' The last argument numbers the student rows from 1 to 5 in the order they are added.
        listaDadosAluno.Add(New Dados.DescricaoValor("Residência", form.ResidenciaAluno, "", 1))
        listaDadosAluno.Add(New Dados.DescricaoValor("Localidade", form.LocalidadeAluno, "", 2))
        listaDadosAluno.Add(New Dados.DescricaoValor("Telefone", form.TelefoneAluno, "", 3))
        listaDadosAluno.Add(New Dados.DescricaoValor("Telemóvel", form.TelemovelAluno, "", 4))
        listaDadosAluno.Add(New Dados.DescricaoValor("Email", form.EmailAluno, "", 5))

        Dim _dados As Dados = New Dados("", "aluno", "", False, listaDadosAluno)
        Dim rpt = New SubTabelaRenovacaoMatricula(_dados, False)
        Call Utils.SetSubReport(SubTabelaRenovacaoMatriculaAluno, rpt)
    End Sub
    Private Sub SetSubReportTabelaRenovacaoMatriculaEE(form As Formula)
        Dim listaDadosEE As New List(Of Dados.DescricaoValor)
        listaDadosEE.Add(New Dados.DescricaoValor("Nome", form.NomeEE, "", 1))
        listaDadosEE.Add(New Dados.DescricaoValor("Parentesco", form.ParentescoEE, "", 2))
        ' The numbering skips 3. The Enquadramento row takes that number when it is added below,
        ' so it is added last but carries the value between Parentesco (2) and Residência (4).
        listaDadosEE.Add(New Dados.DescricaoValor("Residência", form.ResidenciaEE, "", 4))
        listaDadosEE.Add(New Dados.DescricaoValor("Localidade", form.LocalidadeEE, "", 5))
        listaDadosEE.Add(New Dados.DescricaoValor("Telefone", form.TelefoneEE, "", 6))
        listaDadosEE.Add(New Dados.DescricaoValor("Telemóvel", form.TelemovelEE, "", 7))
        listaDadosEE.Add(New Dados.DescricaoValor("Email", form.EmailEE, "", 8))
        If form.MostraEnquadramento Then
            ' The asterisk in the label matches the framing legend that the footer shows under the
            ' same MostraEnquadramento condition.
            listaDadosEE.Add(New Dados.DescricaoValor("Enquadramento *", form.EnquadramentoEE, "", 3))
        End If
        ' MostraEnquadramento is passed to Dados as well, so the sub-table learns whether the
        ' framing row is present.
        Dim _dados As Dados = New Dados("encarregado", "", "educação", form.MostraEnquadramento, listaDadosEE)
        Dim rpt = New SubTabelaRenovacaoMatricula(_dados, False)
        Call Utils.SetSubReport(SubTabelaRenovacaoMatriculaEE, rpt)
    End Sub

End Class
