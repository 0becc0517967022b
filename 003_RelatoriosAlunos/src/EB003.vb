' Builds a per-student report from a header object and a configuration, then binds per-subject
' rows as its data source. The constructor fills text boxes from Construtor, hides sections whose
' text is empty, and stores the configuration. AddSource depends on that stored configuration,
' because it pairs each row with it in a Source. The global-evaluation sub-report gets its rows
' separately through AddSourceToAvaliacaoGlobal.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EB003

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' For example, AnoLetivo "X" and Periodo "2" display as "X - 2".
        Me.txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        Me.txtNomeAluno.Value = dados.NomeAluno
        Me.txtMedidasApoio.Value = dados.MedidasApoio
        Me.txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        Me.txtTituloDocente.Value = "{0}: _______________________________".FormatWith(dados.TituloDocente)
        ' The legend panel is hidden further down when Alineas is empty, so this prefix then never
        ' shows.
        Me.HtmlTextBox2.Value = "<b>Legenda:</b> " + dados.Alineas

        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtCicloEnsino.Value = dados.CicloEnsino

        Me.txtTurma.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        ' The label and its text box are toggled together, so an empty MedidasApoio hides the
        ' whole pair.
        Me.txtMedidasApoio.Visible = Not (dados.MedidasApoio.NullOrEmpty)
        Me.lblMedidasApoio.Visible = Not (dados.MedidasApoio.NullOrEmpty)
        Me.txtApreciacaoGlobal.Visible = Not (dados.ApreciacaoGlobal.NullOrEmpty)
        Me.lblApreciacaoGlobal.Visible = Not (dados.ApreciacaoGlobal.NullOrEmpty)
        Me.txtTransita.Value = dados.Transita


        ' The footer shows when at least one of the two text blocks above is visible, and hides
        ' when both are empty.
        Me.GroupFooterSection4.Visible = If(Me.txtMedidasApoio.Visible OrElse Me.txtApreciacaoGlobal.Visible, True, False)

        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal
        ' This must be set here, before any AddSource call, since each Source built there copies
        ' this configuration.
        Me.ReportConfigs = conf

        ' With no legend, footer 5 stays only when the global evaluation is shown. With a legend,
        ' it is always shown.
        If dados.Alineas.NullOrEmpty Then
            Me.panelLegenda.Visible = False
            Me.GroupFooterSection5.Visible = conf.MostraAvaliacaoGlobal
        Else
            Me.panelLegenda.Visible = True
            Me.GroupFooterSection5.Visible = True
        End If

        If (conf.DisciplinaNaMesmaPagina) Then

            ' FirstDetail keeps the subject group header on the same page as its first detail row.
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail

        Else

            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None

        End If


    End Sub

    Private ReadOnly ReportConfigs As Configuracao


    ''' <summary>
    ''' Pairs one subject row with the report configuration, so each bound item carries both.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    ''' <summary>
    ''' Defaults apply to any flag the caller does not set.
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
        ''' <summary>
        ''' Used as the signature label in the constructor unless the caller replaces it.
        ''' </summary>
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property NomeAluno As String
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
        Public Property Titulo As String = "Síntese Descritiva"

        Private _Parametro As String
        Private _Classificacao As String
        Private _SD1 As String

        ''' <summary>
        ''' A null or whitespace value is replaced by "" and stored, so later reads return the empty
        ''' string.
        ''' </summary>
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace Then
                    _Parametro = ""
                End If
                Return _Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then
                    _Classificacao = ""
                End If
                Return _Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property
        ''' <summary>
        ''' The setter stores the Utils.ToHtml result. The getter shows "-" when that stored value
        ''' is blank.
        ''' </summary>
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace Then
                    _SD1 = "-"
                End If
                Return _SD1
            End Get
            Set(ByVal value As String)
                _SD1 = Utils.ToHtml(value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Rows accumulate across calls, so calling AddSource twice appends to the earlier rows rather
    ''' than replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each it In items
            MySource.Add(New Source With {.Data = it, .Conf = Me.ReportConfigs})
        Next
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Each table row is mapped to a Formula and then goes through the list overload above.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ' Rows go straight to the embedded ParametroAvaliacao sub-report, not to this report's own
        ' data source.
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub


End Class
End Namespace
