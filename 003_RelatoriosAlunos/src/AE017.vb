' Builds a Telerik student form report from a Formula object that holds the student, guardian,
' school-year and language data. The constructor builds the report's items and applies the shared
' settings. SetFormula must then be called with a filled Formula. It sets up the header and the
' HTML attendance sentence, and it may blank AnoSeguinte on the form. It adjusts margins for Word
' output and hands the nested formulas to the two subreports. It then binds the form as the data
' source and, in the student-and-guardian-only mode, passes the report's sections to
' Utils.SetWhiteSpaceA4.
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class AE017
    Inherits Telerik.Reporting.Report

    Private WithEvents SubAutorizacaoSaidaDaEscola1 As SubAutorizacaoSaidaDaEscola
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox


    ''' <summary>
    ''' Utils.SetDadosComuns runs after InitializeComponent, so the report's items already exist
    ''' when the common data is applied.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetFormula(form As Formula, toDocx As Boolean)
        ' This header shows only for a sixth-year student with a second foreign language. For
        ' example, SextoAno True with an empty LEII keeps it hidden.
        Me.groupHeaderSection1.Visible = form.SextoAno AndAlso Not form.LEII.NullOrEmpty
        ' The class and LEI go through Utils.ToHtml before they are placed inside strong tags. The
        ' language suffix becomes {3} only when MostraLE is true; otherwise {3} is an empty
        ' string.
        Me.txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong> {3}".FormatWith(form.AnoLectivo, form.AnoAnterior, Utils.ToHtml(form.TurmaAnterior), If(form.MostraLE, ": Língua Estrangeira I - <strong>" & Utils.ToHtml(form.LEI) & "</strong>", ""))

        ' This changes the caller's Formula object itself. It runs before DataSource is set, so
        ' the bound field shows an empty next year.
        If Not form.MostraAnoTurma Then
            form.AnoSeguinte = ""
        End If

        ' These margins (1, 1, 3 and 5 cm, in the order the MarginsU constructor takes them) apply
        ' only to Word output, and not in the student-and-guardian-only mode.
        If toDocx AndAlso Not form.ApenasDadosAlunoEE Then
            Me.PageSettings.Margins = New MarginsU(New Unit(1, UnitType.Cm), New Unit(1, UnitType.Cm), New Unit(3, UnitType.Cm), New Unit(5, UnitType.Cm))
        End If

        ' Each subreport gets its own nested formula, which the Formula constructor has already
        ' created.
        Me.SubAutorizacaoSaidaDaEscola1.SetFormula(form.AutorizacaoSaida)
        Me.SubDisciplinaFrequenciaFacultativa1.SetFormula(form.EducacaoMoralReligiosa)

        ' Binding happens after the edits above, so the data fields read the adjusted values.
        Me.DataSource = form

        ' The first array holds the page header and footer sections plus a few group sections. The
        ' second holds the body and the remaining group sections, and both go to
        ' Utils.SetWhiteSpaceA4 together with groupToWhitePage.
        If form.ApenasDadosAlunoEE Then
            Utils.SetWhiteSpaceA4(Me,
                               New Telerik.Reporting.ReportSectionBase() {Me.pageHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageFooterSection1, Me.groupHeaderSection2},
                               New Telerik.Reporting.ReportSectionBase() {Me.groupHeaderSection1, groupHeaderSection3, groupHeaderSection4, groupHeaderSection5, Me.detail, groupFooterSection5, Me.groupFooterSection4, groupFooterSection3, groupFooterSection2, Me.groupFooterSection1, groupHeaderSection8},
                               Me.groupToWhitePage)

        End If
    End Sub


#Region "Formula"
    Partial Public Class Formula

        ''' <summary>
        ''' Sets the defaults the report relies on: the form id, empty nested formulas, the comment
        ''' and observations title texts, and an empty subject list.
        ''' </summary>
        Public Sub New()
            Me.Id = "EB017"
            Me.AutorizacaoSaida = New SubAutorizacaoSaidaDaEscola.Formula
            Me.EducacaoMoralReligiosa = New SubEducacaoMoralReligiosa.Formula
            Me.BoletimNoTitulo = True
            Me.Comentario = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
            Me.MudarDeEscola = True
            Me.TituloObservacoes = "Deve juntar a este impresso:"
            Me.Disciplinas = New List(Of Disciplina)
        End Sub

        Public Property Id As String

        ''' <summary>
        ''' This is true only when neither QuartoAno nor OpoCidAno is set. For example, with
        ''' QuartoAno True the language suffix in the attendance sentence is left out.
        ''' </summary>
        Public ReadOnly Property MostraLE As Boolean
            Get
                Return Not Me.QuartoAno AndAlso Not Me.OpoCidAno
            End Get
        End Property

        Public Property AutorizacaoSaida As SubAutorizacaoSaidaDaEscola.Formula
        Public Property SuprimeAutorizacaoSaidaEscola As Boolean
        Public Property EducacaoMoralReligiosa As SubEducacaoMoralReligiosa.Formula

        Public Property Ingles As Boolean
        Public Property Frances As Boolean
        Public Property Espanhol As Boolean
        Public Property Alemao As Boolean
        Public Property LEI As String
        Public Property LEII As String

        Public Property AnoAnterior As String
        Public Property AnoLectivo As String
        Public Property AnoLectivoSeguinte As String
        Public Property AnoSeguinte As String
        Public Property BoletimNoTitulo As Boolean
        Public Property Comentario As String
        Public Property DataNascimento As String
        Public Property DataValidade As String
        Public Property Email As String
        Public Property LocalidadeAluno As String
        Public Property MoradaEE As String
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
        Public Property TelefoneEE As String
        Public Property Observacoes As String
        Public Property TituloObservacoes As String
        Public Property Foto As Byte()

        Public Property TurmaAnterior As String

        ''' <summary>
        ''' SextoAno together with a non-empty LEII decides whether the sixth-year header section is
        ''' shown.
        ''' </summary>
        Public Property SextoAno As Boolean

    End Class

#End Region

End Class
End Namespace
