' Builds a Telerik report of one student's assessment record. The constructor copies the values of
' a Cabecalho into the report's text boxes and sets which sections are visible. It then rearranges
' the grade columns for either semesters or terms, and finally binds the list of Linha rows as the
' data source. InitializeComponent has to run first, because every later step touches controls
' that it creates.
Imports System.Collections.Generic
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB232
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Text boxes for the global-synthesis and classification columns. The constructor and the two
    ''' layout methods fill or reposition them, and the 2P ones are hidden in the semester layout.
    ''' </summary>
    Private WithEvents txtLblSintesesGlobais As Telerik.Reporting.TextBox
    Private WithEvents txtSG_1P As Telerik.Reporting.TextBox
    Private WithEvents txtSinteseGlobal1P As Telerik.Reporting.TextBox
    Private WithEvents txtSG_2P As Telerik.Reporting.TextBox
    Private WithEvents txtSinteseGlobal2P As Telerik.Reporting.TextBox
    Private WithEvents txtSG_3P As Telerik.Reporting.TextBox
    Private WithEvents txtSinteseGlobal3P As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacao3P As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacao2P As Telerik.Reporting.TextBox
    Private WithEvents txtClassificacao1P As Telerik.Reporting.TextBox
    Private WithEvents txtParametro As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Header values for a single report. Each string defaults to an empty string, so a field left
    ''' unset prints blank rather than null, and IDRelatorio prints "EB232" in the footer unless it
    ''' is overridden.
    ''' </summary>
    Public Class Cabecalho

        Public Property IDRelatorio As String = "EB232"

        Public Property NomeAluno As String = ""
        Public Property NProcesso As String = ""
        Public Property Ano As String = ""
        Public Property AnoLetivo As String = ""
        Public Property Turma As String = ""
        Public Property CicloEnsino As String = ""
        Public Property NomeEncEducacao As String = ""
        Public Property MoradaEE As String = ""
        Public Property CodigoPostalEE As String = ""
        Public Property LocalidadeEE As String = ""
        Public Property ResultadoFinal As String = ""

        Public Property SinteseGlobal1P As String = ""
        Public Property SinteseGlobal2P As String = ""
        Public Property SinteseGlobal3P As String = ""
        ''' <summary>
        ''' When this is True the constructor switches to the two-semester layout. The 1P and 3P
        ''' columns then carry the semesters and the 2P column is hidden.
        ''' </summary>
        Public Property EhSemestral As Boolean = False

        Public Property MostraMorada As Boolean = True
        Public Property MostraSintesesPorDisciplina As Boolean = False
        Public Property MostraSintesesGlobais As Boolean = False

    End Class
    ''' <summary>
    ''' One detail row per discipline. The three grades default to "--", so a period with no grade
    ''' prints a dash pair.
    ''' </summary>
    Public Class Linha

        Public Property Disciplina As String = ""
        Public Property FaltasJ As Integer = 0
        Public Property FaltasI As Integer = 0
        Public Property Nota1P As String = "--"
        Public Property Nota2P As String = "--"
        Public Property Nota3P As String = "--"
        Public Property Sintese1P As String = ""
        Public Property Sintese2P As String = ""
        Public Property Sintese3P As String = ""
        Public Property Dominio As String = ""
        Public Property ClassDominio As String = ""
        Public Property Parametro As String = ""
        Public Property Classificacao1P As String = ""
        Public Property Classificacao2P As String = ""
        Public Property Classificacao3P As String = ""

        Public ReadOnly Property TemDominio As Boolean
            Get
                ' True for any non-empty Dominio. For example, both "" and Nothing give False.
                Return Not String.IsNullOrEmpty(Me.Dominio)
            End Get
        End Property

    End Class

    Public Sub New(cabecalho As Cabecalho, linhas As List(Of Linha))

        'This call is required by the Telerik Report Designer.
        InitializeComponent()

        ' Called right after InitializeComponent and before any header values are assigned.
        Utils.SetDadosComuns(Me)

        'Parametros de Cabeçalho
        txtCicloEnsino.Value = cabecalho.CicloEnsino
        txtNomeAluno.Value = cabecalho.NomeAluno
        txtNProcesso.Value = cabecalho.NProcesso
        txtAnoLetivoPeriodo.Value = cabecalho.AnoLetivo
        ' Only Turma goes through Utils.ToHtml; Ano is inserted into the bold markup as it is.
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(
            cabecalho.Ano,
            Utils.ToHtml(cabecalho.Turma)
        )
        txtEncEducacao.Value = cabecalho.NomeEncEducacao
        txtMorada.Value = cabecalho.MoradaEE
        txtLocalidade.Value = cabecalho.LocalidadeEE
        txtCodigoPostal.Value = cabecalho.CodigoPostalEE
        ' Hides ReportHeaderSection1 when MostraMorada is False. The address boxes above are
        ' filled either way.
        ReportHeaderSection1.Visible = cabecalho.MostraMorada
        ' Sínteses globais
        txtSinteseGlobal1P.Value = cabecalho.SinteseGlobal1P
        txtSinteseGlobal2P.Value = cabecalho.SinteseGlobal2P
        txtSinteseGlobal3P.Value = cabecalho.SinteseGlobal3P

        'Rodapé
        txtIDRelatorio.Value = cabecalho.IDRelatorio

        'Totais da Parte Final
        txtTransita.Value = cabecalho.ResultadoFinal

        GroupFooterSection2.Visible = cabecalho.MostraSintesesPorDisciplina
        GroupFooterSection5.Visible = cabecalho.MostraSintesesGlobais

        ' The layout is chosen after all header values are set, and each path rewrites the column
        ' headings of all three sections.
        If cabecalho.EhSemestral Then
            AjustarParaSemestres()
        Else
            AjustaParaPeriodos()
        End If

        ' Assigned last, so each Linha in the list becomes one detail row.
        Me.DataSource = linhas

    End Sub
    Private Sub AjustarParaSemestres()

        ' Cabeçalho de Avaliações
        txt_2P.Style.Visible = False
        ' The hidden column is also shrunk to zero width so that it takes no horizontal space.
        txt_2P.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(0), txt_2P.Size.Height)

        txtVal_2P.Style.Visible = False
        txtVal_2P.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(0), txtVal_2P.Size.Height)

        txtClassificacao2P.Style.Visible = False
        txtClassificacao2P.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(0), txtClassificacao2P.Size.Height)

        ' Two columns of 1.5 cm each fit the 3 cm panel. 1P sits at 0–1.5 cm and 3P at 1.5–3 cm,
        ' so the panel spans 16–19 cm.
        pnlAvaliacao.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(16), pnlAvaliacao.Location.Y)
        pnlAvaliacao.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(3), pnlAvaliacao.Size.Height)
        txtSuperHdrAvaliacao.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(3), txtSuperHdrAvaliacao.Size.Height)
        txt_3P.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5), txt_3P.Location.Y)
        txt_1P.Size = New SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5), txt_1P.Size.Height)

        pnlFaltas.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(13), pnlFaltas.Location.Y)
        ' The absences, first-semester grade and classification move under their headings (the
        ' classification's panel starts at 0.26 cm).
        txtValJ.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(13), txtValJ.Location.Y)
        ' 14.5 = 13 + 1.5 makes each absence column 1.5 cm wide, and 16 cm matches pnlAvaliacao's
        ' new left edge. The classification's 15.74 = 16 − 0.26.
        txtValI.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5), txtValI.Location.Y)
        txtVal_1P.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(16), txtVal_1P.Location.Y)
        txtClassificacao1P.Location = New PointU(Telerik.Reporting.Drawing.Unit.Cm(15.74), txtClassificacao1P.Location.Y)

        ' The third-period column carries the second-semester heading.
        txt_1P.Value = "1.º S"
        txt_3P.Value = "2.º S"

        ' Secção onde se apresentam as sínteses parciais
        pnlS_2P.Style.Visible = False
        ' With the middle panel hidden, both synthesis sections get a fixed height of 1.85 cm.
        GroupFooterSection2.Height = Unit.Cm(1.85)
        txtS_1P.Value = "1.º S"
        txtS_3P.Value = "2.º S"


        ' Secção das Sínteses Globais
        pnlSG_2P.Style.Visible = False
        GroupFooterSection5.Height = Unit.Cm(1.85)
        txtSG_1P.Value = "1.º S"
        txtSG_3P.Value = "2.º S"

    End Sub

    ''' <summary>
    ''' Only the headings change here; the three-column geometry stays as the designer set it.
    ''' </summary>
    Private Sub AjustaParaPeriodos()
        txt_1P.Value = "1.º P"
        txt_2P.Value = "2.º P"
        txt_3P.Value = "3.º P"

        txtS_1P.Value = "1.º P"
        txtS_2P.Value = "2.º P"
        txtS_3P.Value = "3.º P"

        '' Sub-Footer
        txtSG_1P.Value = "1.º P"
        txtSG_2P.Value = "2.º P"
        txtSG_3P.Value = "3.º P"
    End Sub

End Class
End Namespace
