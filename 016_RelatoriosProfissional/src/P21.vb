' Fills a Telerik report with a guardian's absence notice. The constructor copies a Construtor's
' student, guardian and class-director fields into text boxes, hides any address line that has no
' value, then shows the group header matching the chosen TipoRelatorio. It also hides that
' layout's justified-absence column group when the flag is off. AddSource then binds the rows, so
' the report is built with its data first and fed rows afterwards.
Imports MilaLia.Core.Extensions

Partial Public Class P21
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent has to run first because it creates every control this constructor sets.
    ''' </summary>
    Public Sub New(dados As Construtor, tp As TipoRelatorio)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.Morada
        txtLocalidade.Value = dados.Localidade
        txtCodigoPostal.Value = dados.CodigoPostal
        ' The placeholders are filled in order by DataXaY, NomeAluno, NomeCurso and AnoInicioFim,
        ' and the student name is set in italics inside the HTML span.
        txtDataNomeCurso.Value = "<span>Faltas dadas {0} pelo(a) seu(a) Educando(a), <i>{1}</i>, no {2} -  {3}</span>".FormatWith(dados.DataXaY, dados.NomeAluno, dados.NomeCurso, dados.AnoInicioFim)
        txtConcelhoDataDiretor.Value = "{0}, {1}".FormatWith(dados.Concelho, dados.DataDiretorTurma)
        txtDiretorTurma.Value = "{0} da Turma {1}".FormatWith(dados.DiretorTurma, dados.Turma)
        txtDiaSemanaHoraAt.Value = "{0} das {1}".FormatWith(dados.DiaSemana, dados.HoraAtendimento)
        ' The document number is left as a blank line for the guardian to fill in by hand on the
        ' printed acknowledgement.
        txtEncEduAlunoProcesso.Value = "{0}, Encarregado(a) de Educação do(a) Aluno(a) {1}, {2}, Turma {3}, confirma ter recebido a Comunicação de Faltas acima referida, referente ao Documento nº : __________".FormatWith(dados.EncEducacao, dados.NomeAluno, dados.NumProcesso, dados.Turma)
        txtNomeMod.Value = dados.NomeMod
        txtTituloDT.Value = dados.TituloDT & ":"
        HtmlTextBox1.Value = "<span style=""text-decoration: underline""><span style=""color: #808080"">Assunto:</span></span> Faltas dadas (nos termos do disposto no art.º 18 {0})".FormatWith(dados.Mencao)

        ' TemDados returns True for Nothing or an empty string, so each address box shows only
        ' when its value has text; for example, Morada = "" hides txtMorada.
        txtEncEducacao.Visible = Not TemDados(dados.EncEducacao)
        txtMorada.Visible = Not TemDados(dados.Morada)
        txtLocalidade.Visible = Not TemDados(dados.Localidade)
        txtCodigoPostal.Visible = Not TemDados(dados.CodigoPostal)

        ' Each of the three enum values has its own case, and each case turns on just its own
        ' header section and table.
        Select Case tp
            Case TipoRelatorio.P21
                groupHeaderSection.Visible = True
                ' When ComFaltasJustificadas is False, the named column group of this layout's
                ' table is hidden through Utils.HideColumnGroup.
                If Not dados.ComFaltasJustificadas Then Utils.HideColumnGroup(Table1, "group8", 5)

            Case TipoRelatorio.P21a
                groupHeaderSection1.Visible = True
                If Not dados.ComFaltasJustificadas Then Utils.HideColumnGroup(Table2, "group9", 6)

            Case TipoRelatorio.P21b
                groupHeaderSection2.Visible = True
                If Not dados.ComFaltasJustificadas Then Utils.HideColumnGroup(Table3, "group10", 5)

        End Select
    End Sub

    ''' <summary>
    ''' Rows are counted before binding: 38 or fewer hide the page header, while 39 or more keep it.
    ''' </summary>
    Public Sub AddSource(items As Formula)
        If items.ListaDados.Count <= 38 Then
            pageHeaderSection1.Visible = False
        End If

        Me.DataSource = (items)
    End Sub

    ''' <summary>
    ''' This overload binds the table directly and never touches the page header.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.DataSource = source
    End Sub

    Private Function TemDados(source As String) As Boolean
        Return (String.IsNullOrEmpty(source))
    End Function

    Public Enum TipoRelatorio
        P21
        P21a
        P21b

    End Enum


    Public Class Formula
        Public Sub New()
            ' Creating the list here lets AddSource read Count on a new Formula without a null
            ' check.
            ListaDados = New List(Of Dados)
        End Sub
        Public Property ListaDados As List(Of Dados)

        ''' <summary>
        ''' Every column is a String, so counts such as TotalFaltas reach the report as already
        ''' formatted text.
        ''' </summary>
        Public Class Dados
            Public Property Disciplina As String
            Public Property TotalFaltas As String
            Public Property FaltasRecuperadas As String
            Public Property FaltasInjustificadas As String
            Public Property FaltasJustificadas As String
            Public Property DiasFaltas As String
            Public Property MaxFaltas As String
        End Class
    End Class
    Public Class Construtor


        Public Sub New()
            ' Mencao starts as an empty string, while the other String properties start as
            ' Nothing.
            Mencao = ""
        End Sub
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property EncEducacao As String
        Public Property Morada As String
        Public Property Localidade As String
        Public Property CodigoPostal As String
        Public Property DataXaY As String
        Public Property NomeAluno As String
        Public Property DiretorTurma As String
        Public Property Turma As String
        Public Property DiaSemana As String
        Public Property HoraAtendimento As String
        Public Property NumProcesso As String
        Public Property Concelho As String
        Public Property DataDiretorTurma As String
        Public Property TituloDT As String
        Public Property ComFaltasJustificadas As Boolean
        Public Property Mencao As String

    End Class

End Class
