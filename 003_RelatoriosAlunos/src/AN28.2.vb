' Builds a per-student Telerik report of subject grades, lesson and absence counts and term
' assessment columns. The constructor fills the header text boxes from a Construtor, sets which
' sections and columns show from a Configuracao and the third-term flag, and keeps both in
' ReportConfigs and is3Trimestre. AddSource then wraps each Formula row in a Source carrying that
' same configuration and flag, and binds the report to the growing list. Rows for the
' global-assessment subreport go in separately through AddSourceToAvaliacaoGlobal.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN28
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lives across AddSource calls: each call appends, so passing the same rows twice prints them
    ''' twice.
    ''' </summary>
    Private MySource As New List(Of Source)


    ''' <summary>
    ''' Pairs one data row with the report-wide configuration and term flag, so each bound row
    ''' carries them alongside its data.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
        Public Property Is3Trimestre As Boolean
    End Class


    ''' <summary>
    ''' Only MostraAvaliacaoGlobal and DisciplinaNaMesmaPagina are read in this file; the other
    ''' flags reach the report only through each Source row.
    ''' </summary>
    Public Class Configuracao
        Public Property Intercalar As Boolean = False
        Public Property MostraAverbamento As Boolean = True
        Public Property MostraTransita As Boolean = True
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "-"
        Public Property DisciplinaNaMesmaPagina As Boolean = False
    End Class
    ''' <summary>
    ''' Header values read once by the constructor; TituloDocente defaults to "Diretor de Turma"
    ''' when the caller leaves it unset.
    ''' </summary>
    Public Class Construtor
        Public Property Alineas As String
        Public Property IDRelatorio As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property CicloEnsino As String
        Public Property Periodo As String
        Public Property Transita As String
        Public Property ApreciacaoGlobal As String
        Public Property MedidasApoio As String
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property NomeAluno As String
        Public Property NomeColunaCPECE As String
        Public Property Legenda As String
    End Class
    Public Class Formula
        Public Property Disc1 As String
        Public Property Classif_Disc As String
        Public Property ADadas As Integer
        Public Property AAssistidas As Integer
        Public Property APrevistas As Integer
        Public Property FInjustificadas As Integer
        Public Property FJustificadas As Integer
        Public Property Total As Integer
        Public Property Dominio As String
        Public Property Classif_Dominio As String

        Public Property MAC As String
        Public Property CPP As String
        Public Property CAP As String
        Public Property CPECE As String
        Public Property CF As String
        Private _Parametro As String
        Private _Classificacao As String
        Private _SD1 As String
        ''' <summary>
        ''' The getter swaps a null or whitespace value for "" and stores it, so later reads never
        ''' return null.
        ''' </summary>
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace() Then
                    _Parametro = ""
                End If
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then
                    _Classificacao = ""
                End If
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property
        ''' <summary>
        ''' The getter falls back to "-" when blank; the setter stores the Utils.ToHtml result, so
        ''' the blank check applies to the converted text.
        ''' </summary>
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace() Then
                    _SD1 = "-"
                End If
                Return _SD1
            End Get
            Set(value As String)
                _SD1 = Utils.ToHtml(value)
            End Set
        End Property
    End Class
    Public Sub New(dados As Construtor, conf As Configuracao, is3Trimestre As Boolean)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        Me.is3Trimestre = is3Trimestre
        Me.txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtMedidasApoio.Value = dados.MedidasApoio
        Me.txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        Me.txtTituloDocente.Value = "{0}: _______________________________".FormatWith(dados.TituloDocente)
        Me.HtmlTextBox2.Value = "<b>Legenda:</b> " & dados.Alineas
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtCicloEnsino.Value = dados.CicloEnsino
        ' For example Ano "7" and Turma "B" give "7 - B".
        Me.txtTurma.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        ' The label and its text box share one condition, so a null or empty value hides both
        ' together.
        Me.txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty()
        Me.lblMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty()
        Me.txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty()
        Me.lblApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty()
        Me.txtTransita.Value = dados.Transita
        Me.txtTituloCPECE.Value = dados.NomeColunaCPECE

        ' Must follow the four visibility assignments above: the footer shows when at least one of
        ' the two blocks is visible.
        GroupFooterSection4.Visible = txtMedidasApoio.Visible OrElse txtApreciacaoGlobal.Visible

        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ReportConfigs = conf

        ' The CAP, CPECE and CF columns and their titles appear only for the third term.
        Me.txtTituloCAP.Visible = is3Trimestre
        Me.txtCAP.Visible = is3Trimestre
        Me.txtTituloCPECE.Visible = is3Trimestre
        Me.txtCPECE.Visible = is3Trimestre
        Me.txtTituloCF.Visible = is3Trimestre
        Me.txtCF.Visible = is3Trimestre
        ' With no Legenda supplied, a fixed legend for MAC, CPP and CT is used instead.
        If String.IsNullOrEmpty(dados.Legenda) Then
            Me.txtLegenda.Value = "<b>Legenda:</b> MAC – Média da Avaliação Continua; CPP – Classificação da Prova do Professor; CT – Classificação do Trimestre"
        Else
            Me.txtLegenda.Value = "<b>Legenda: </b>" & dados.Legenda
        End If
        ' Without Alineas the legend panel is hidden and the footer stays only if the
        ' global-assessment subreport shows; with Alineas the footer always shows.
        If dados.Alineas.NullOrEmpty() Then
            Me.panelLegenda.Visible = False
            Me.GroupFooterSection5.Visible = conf.MostraAvaliacaoGlobal
        Else
            Me.panelLegenda.Visible = True
            Me.GroupFooterSection5.Visible = True
        End If

        ' GroupKeepTogether.All asks the renderer to keep each group under this header on one
        ' page; None lets it split across pages.
        If conf.DisciplinaNaMesmaPagina Then
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Else
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If
    End Sub
    ''' <summary>
    ''' Needs the constructor's ReportConfigs and is3Trimestre, since every new Source copies them.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source() With {.Conf = Me.ReportConfigs, .Data = item, .Is3Trimestre = Me.is3Trimestre})
        Next
        ' Reassigned on every call to the same accumulated list, so the report always binds to
        ' every row added so far.
        Me.DataSource = MySource
    End Sub
    ''' <summary>
    ''' Converts the table to Formula rows with ToTypedList and reuses the list overload.
    ''' </summary>
    Public Sub AddSource(source As System.Data.DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub
    ''' <summary>
    ''' Both overloads only forward rows to the embedded ParametroAvaliacao1, which shows them in
    ''' the global-assessment subreport.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub
    Public Sub AddSourceToAvaliacaoGlobal(source As System.Data.DataTable)
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub
End Class
End Namespace
