' Builds a Telerik final-assessment report for a class. The constructor takes a Construtor of
' header and signature data plus two flags. It fills the text boxes, sets up the footer for Excel
' or page output, and shows or hides blocks and grade columns. AddSource then binds the rows as
' Formula objects, with a DataTable first converted to that type. SemFaltas exposes the faltas
' flag at class level.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports System.Collections.Generic
Imports Telerik.Reporting.Drawing
Partial Public Class P62
    Inherits Telerik.Reporting.Report

    Sub New(ByVal dados As Construtor, ByVal semFaltas As Boolean, ByVal semMCD As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' In Excel mode, PanelContainer is moved into the group footer and the page footer is
        ' given zero height, so the panel prints after the group's rows and not at the bottom of
        ' each page.
        If dados.RelatorioExcel Then
            GroupFooterSection.Visible = True
            GroupFooterSection.Items.Add(PanelContainer)
            Me.PageFooterSection1.Height = New Unit(0, UnitType.Cm)
        Else
            pageFooterSection1.Visible = True
        End If
        Utils.SetDadosComuns(Me)


        txtAnoLetivo.Value = dados.AnoLetivo
        ' FormatWith joins the two values with " - ", so a course "Curso A" with period "Y" prints
        ' "Curso A - Y".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

        ' The class name goes through Utils.ToHtml and is then placed inside a right-aligned HTML
        ' paragraph, because this box renders markup.
        txtNomeTurma.Value = "<p style='text-align: right'>Turma: <span style='color: #000080'>" + Utils.ToHtml(dados.NomeTurma) + "</span></p>"

        txtCargoDireccao.Value = dados.CargoDireccao
        txtNomeDireccao.Value = dados.NomeDireccao

        txtDT.Value = dados.TituloDT
        txtNomeDT.Value = dados.NomeDT

        txtSecretario.Value = dados.TituloSecretario
        txtNomeSecretario.Value = dados.NomeSecretario

        txtLocalidadeEscola.Value = dados.LocalidadeEscola

        txtNomeMod.Value = dados.NomeMod

        ' TituloRelatorio is appended with no separator, so any space it needs must be part of its
        ' own value.
        txtTituloRelatorio.Value = "Pauta de Avaliação Final" + dados.TituloRelatorio

        txtTituloColunaNumeroProcesso.Value = dados.TituloColunaNumeroProcesso

        ' The legend entry follows the same flag that picks the grade columns at the end of the
        ' constructor. The formation-component abbreviations replace the MCD entry when MCD is not
        ' shown.
        Dim textoMCD As String
        If semMCD Then
            textoMCD = "FSC - Formação Sociocultural; FC - Formação Centífica; FT - Formação Tecnológica;"
        Else
            textoMCD = "MCD - Média de Conclusão das Disciplinas;"
        End If

        ' textoMCD is spliced between the CF and FCT entries. The runs of non-breaking spaces
        ' indent the second legend line.
        Me.HtmlTextBox1.Value = "<p style='text-align: left'><span style='font-size: 8pt'><span style='font-size: 8pt'><span style='font-size: 7pt'><span style='font-size: 7pt'><span style='font-size: 6pt'><span style='font-size: 5pt'><span style='font-size: 5pt'><span style='font-size: 6pt'><span style='font-size: 6pt; text-decoration: underline'><span style='font-size: 6pt'>Legenda:</span></span> </span></span></span></span></span></span><span style='font-size: 6pt'>(CF - Classificação Final; " + textoMCD + " FCT - Formação em Contexto de Trabalho; PAP - Prova de Aptidão Profissional).&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<br /></span></span></span><span style='font-size: 8pt'><span style='font-size: 8pt'><span style='font-size: 6pt'>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;AM - Anulou a Matrícula; TR - Transferido; EF/RF - Excluído/Retido por Faltas; MT - Mudou de Turma.</span></span></span></p>"

        ' Each Esconde flag hides a group of three boxes: the title, the name and a third box for
        ' the same block. A false flag changes nothing, so those boxes keep their designer
        ' visibility.
        If dados.EscondeDataRelatorio Then
            TextBox177.Visible = False
            TextBox178.Visible = False
            TextBox179.Visible = False
        End If

        If dados.EscondeDT Then
            txtDT.Visible = False
            txtNomeDT.Visible = False
            TextBox27.Visible = False
        End If

        If dados.EscondeSecretario Then
            txtSecretario.Visible = False
            txtNomeSecretario.Visible = False
            TextBox30.Visible = False
        End If

        If dados.EscondeDiretor Then
            txtCargoDireccao.Visible = False
            txtNomeDireccao.Visible = False
            TextBox31.Visible = False
        End If

        ' The value is kept at class level, so SemFaltas returns the flag from the most recently
        ' constructed P62.
        _semFaltas = semFaltas
        ' Only one pair is made visible here: the no-MCD panels or the MCD header and cell. The
        ' other pair is left as the designer set it.
        If semMCD Then
            pnlHeaderSemMCD.Visible = True
            pnlSemMCD.Visible = True
        Else
            txtHeaderMCD.Visible = True
            txtMCD.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This assigns the whole sequence as the report's data source, so a later call replaces an
    ''' earlier one.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub
    ''' <summary>
    ''' The table's rows are converted to a typed Formula list before binding.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Shared Function SemFaltas() As Boolean
        Return _semFaltas
    End Function

    ''' <summary>
    ''' Formula is the shape of one student row. Absence counts are integers, the grade fields are
    ''' doubles, and FSC, FC and FT are strings.
    ''' </summary>
    Class Formula
        Public Property NumeroProcesso As Integer
        Public Property Nome As String
        Public Property FJ As Integer
        Public Property FI As Integer
        Public Property MedidasRecuperacao_FJ As Integer
        Public Property MedidasRecuperacao_FI As Integer
        Public Property MediaConclusao As Double
        Public Property FormacaoContextoTrabalho As Double
        Public Property ProvaAptidaoProfissional As Double
        Public Property ClassificacaoFinal As Double
        Public Property Observacoes As String
        Public Property FSC As String
        Public Property FC As String
        Public Property FT As String
    End Class

    ''' <summary>
    ''' Construtor carries the report's header and signature data. RelatorioExcel defaults to False,
    ''' and the process-number column title defaults to "Nº PROC." unless a caller sets it.
    ''' </summary>
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property CargoDireccao As String
        Public Property NomeDireccao As String
        Public Property TituloRelatorio As String
        Public Property TituloDT As String
        Public Property NomeDT As String
        Public Property TituloSecretario As String
        Public Property NomeSecretario As String
        Public Property LocalidadeEscola As String
        Property RelatorioExcel As Boolean = False
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property EscondeSecretario As Boolean
        Public Property EscondeDT As Boolean
        Public Property EscondeDiretor As Boolean
        Public Property EscondeDataRelatorio As Boolean
        Public Property TituloColunaNumeroProcesso As String = "Nº PROC."
    End Class
End Class
