' Builds a Telerik student report. The constructor lays out the components, and SetFormula then
' takes a Formula, fills computed text fields, attaches the subreports its flags select, merges
' phone numbers and binds the Formula as the report's data source. Each private helper creates one
' subreport, gives it its own part of the Formula and hands it to SetSubReport.
' SetSubReportQuestionario is a separate entry point that wraps a questionnaire subreport in an
' InstanceReportSource and can move its enclosing footer to a new page. The nested Formula class
' holds the report's fields and a derived flag for showing foreign languages.
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos

    Partial Public Class EB017M
        Inherits Telerik.Reporting.Report

        Public Sub New()
            InitializeComponent()
            ' Runs after InitializeComponent so the components reached through Me already exist.
            SetDadosComuns(Me)
        End Sub

        Public Sub SetSubReportQuestionario(dados As List(Of SubQuestionarios_Perguntas.Formula), Optional ByVal onNextPage As Boolean = False)

            Dim source As New InstanceReportSource()
            Dim rpt As New SubQuestionarios_Perguntas.Relatorio
            rpt.SetToReport(dados, SubQuestionarios_Perguntas.EStyle.normalStyle, True, True, False)
            source.ReportDocument = rpt
            SubReportQuestionario.ReportSource = source
            ' The enclosing section is shown only after a source has been assigned.
            SubReportQuestionario.Parent.Visible = True
            If onNextPage Then
                ' The page break applies only when the parent is a GroupFooterSection, because
                ' CType requires that type; the Nothing check covers a missing parent.
                Dim gFooter = CType(SubReportQuestionario.Parent, GroupFooterSection)
                If gFooter IsNot Nothing Then
                    gFooter.PageBreak = PageBreak.Before
                End If
            End If
        End Sub

        Public Sub SetFormula(form As Formula, toDocx As Boolean)
            ' An empty or Nothing footer date falls back to today's date as two-digit day,
            ' two-digit month and four-digit year, joined by hyphens.
            If String.IsNullOrEmpty(form.DataRodape) Then
                Me.txtData.Value = Date.Now.ToString("dd-MM-yyyy")
            Else
                Me.txtData.Value = form.DataRodape
            End If
            ' FormatWith fills slots {0} to {3}. The class and language names pass through ToHtml
            ' because they sit inside strong tags. The first language clause is empty unless
            ' MostraLE is true.
            Me.txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong> {3}".FormatWith(form.AnoLectivo, form.AnoAnterior, ToHtml(form.TurmaAnterior), If(form.MostraLE, ": Língua Estrangeira I - <strong>" & ToHtml(form.LEI) & "</strong>", ""))
            ' The second language is appended only when languages are shown and LEII has text.
            If form.MostraLE AndAlso Not String.IsNullOrEmpty(form.LEII) Then
                Me.txtFrequentou.Value &= " / Língua Estrangeira II - <strong>" & ToHtml(form.LEII) & "</strong>"
            End If
            ' This changes the caller's Formula before it is bound as the data source, so the
            ' bound next-year field shows empty.
            If Not form.MostraAnoTurma Then
                form.AnoSeguinte = ""
            End If
            SetSubReportDisciplinaFacultativa(form.EducacaoMoralReligiosa)
            ' Unlike the other subreports, the vaccination subreport is attached every time.
            SetSubReportBoletimVacinas()
            If Not form.SuprimeAutorizacaoSaidaEscola Then
                SetSubReportAutorizacaoSaidaEscola(form.AutorizacaoSaida)
            End If
            If Not form.Vocacional Then
                Me.SetSubReportEnsinoArticulado(form.EnsinoArticulado)
            End If
            If form.MudarDeEscola Then
                Me.SetSubReportMudancaEscola(form)
            End If
            ' With TelefoneAluno "A" and TelemovelAluno "B" the result is "A / B". With only one
            ' of them set, the result is that one. With both empty, the result is TelemovelAluno.
            If String.IsNullOrEmpty(form.TelefoneAluno) Then
                form.ContactoTelefonicoAluno = form.TelemovelAluno
            Else
                If String.IsNullOrEmpty(form.TelemovelAluno) Then
                    form.ContactoTelefonicoAluno = form.TelefoneAluno
                Else
                    form.ContactoTelefonicoAluno = form.TelefoneAluno & " / " & form.TelemovelAluno
                End If
            End If
            ' The checks run in the opposite order to the student branch, so when both are empty
            ' the result is TelefoneEE.
            If String.IsNullOrEmpty(form.TelemovelEE) Then
                form.ContactoTelefonicoEE = form.TelefoneEE
            Else
                If String.IsNullOrEmpty(form.TelefoneEE) Then
                    form.ContactoTelefonicoEE = form.TelemovelEE
                Else
                    form.ContactoTelefonicoEE = form.TelefoneEE & " / " & form.TelemovelEE
                End If
            End If

            ' Binding happens after every change to the Formula above, so the report reads the
            ' merged contacts and the adjusted AnoSeguinte.
            Me.DataSource = form

            ' The true branch is empty. SetWhiteSpaceA4 runs only when ApenasDadosAlunoEE is set,
            ' receiving two section arrays and groupToWhitePage. Otherwise the layout is left
            ' unchanged.
            If Not form.ApenasDadosAlunoEE Then
            Else
                SetWhiteSpaceA4(Me, {Me.pageHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageFooterSection1, Me.groupHeaderSection2}, {Me.groupHeaderSection1, Me.groupHeaderSection3, Me.groupHeaderSection4, Me.groupHeaderSection5, Me.detail, Me.groupFooterSection5, Me.groupFooterSection4, Me.groupFooterSection3, Me.groupFooterSection2, Me.groupFooterSection1, Me.groupHeaderSection8, Me.groupFooterSection9}, groupToWhitePage)
            End If
        End Sub

        Private Sub SetSubReportMudancaEscola(form As Formula)
            ' The arguments are positional: five school names, then the sibling's details. Their
            ' order must match the SubMudancaEscola.Formula constructor.
            Dim formulaMudanca As New SubMudancaEscola.Formula(form.NomeEscola1, form.NomeEscola2, form.NomeEscola3, form.NomeEscola4, form.NomeEscola5, form.IrmaoAFrequentarEscola, form.IdadeIrmao, form.NomeIrmao, form.EscolaIrmao, form.AnoEscolariedadeIrmao)
            Dim sr As New SubMudancaEscola
            sr.SetFormula(formulaMudanca)
            SetSubReport(Me.subReportMudancaEscola, sr)
        End Sub

        Private Sub SetSubReportBoletimVacinas()
            SetSubReport(Me.SubBoletimVacinas, New SubBoletimVacinas())
        End Sub

        Private Sub SetSubReportDisciplinaFacultativa(form As SubEducacaoMoralReligiosa.Formula)
            Dim sr As New SubEducacaoMoralReligiosa
            sr.SetFormula(form)
            SetSubReport(Me.subReportDisciplinaFacultativa, sr)
        End Sub

        Private Sub SetSubReportAutorizacaoSaidaEscola(form As SubAutorizacaoSaidaDaEscola.Formula)
            Dim sr As New SubAutorizacaoSaidaDaEscola
            sr.SetFormula(form)
            SetSubReport(Me.SubReportAutorizacaoSaidaDaEscola, sr)
        End Sub

        Private Sub SetSubReportEnsinoArticulado(form As SubEnsinoArticulado.Formula)
            Dim sr As New SubEnsinoArticulado
            sr.SetFormula(form)
            SetSubReport(Me.subEnsinoArticulado, sr)
        End Sub

        Partial Public Class Formula
            Public Property Id As String = "EB017"

            Public ReadOnly Property MostraLE As Boolean
                Get
                    ' With QuartoAno or OpoCidAno true this returns False, which drops all
                    ' language text from the attendance line.
                    Return Not (QuartoAno OrElse OpoCidAno)
                End Get
            End Property

            ''' <summary>
            ''' These defaults let SetFormula pass non-Nothing objects to the subreports unless a
            ''' caller replaces them.
            ''' </summary>
            Public Property AutorizacaoSaida As New SubAutorizacaoSaidaDaEscola.Formula
            Public Property SuprimeAutorizacaoSaidaEscola As Boolean
            Public Property EducacaoMoralReligiosa As New SubEducacaoMoralReligiosa.Formula
            Public Property MostraSituacaoUltimaMatricula As Boolean = True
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
            Public Property BoletimNoTitulo As Boolean = True
            ''' <summary>
            ''' This default text applies unless a caller sets its own Comentario.
            ''' </summary>
            Public Property Comentario As String = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
            Public Property DataNascimento As String
            Public Property DataValidade As String
            Public Property Email As String
            Public Property LocalidadeAluno As String
            Public Property MoradaEE As String

        End Class

    End Class

End Namespace
