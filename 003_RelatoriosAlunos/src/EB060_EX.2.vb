' Builds a Telerik report of one student's evaluation for a school period. The constructor copies
' header values from a Construtor into text boxes, hides labels and footer blocks whose text is
' blank, and applies layout switches from a Configuracao. Rows arrive later through AddSource,
' which pairs each Formula with the configuration stored by the constructor, and the global
' evaluation subreport gets its own data through AddSourceToAvaliacaoGlobal. Construtor's
' attendance properties show "-" instead of blank or "0", and Formula's text properties return ""
' instead of blank.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB060_EX
    Inherits Telerik.Reporting.Report

    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents GroupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Private WithEvents lblNumeroAluno As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Rows build up across calls: each AddSource appends to this list and rebinds DataSource to
    ''' all of it, so two calls bind both batches.
    ''' </summary>
    Dim MySource As New List(Of Source)

    Public Sub New(dados As Construtor, conf As Configuracao)
        InitializeComponent()
        SetDadosComuns(Me)


        txtAAssistidas.Value = dados.A_Assistidas
        txtADadas.Value = dados.A_Dadas
        txtAPrevistas.Value = dados.A_Previstas
        txtFInjustificadas.Value = dados.F_Injustificadas
        txtFJustificadas.Value = dados.F_Justificadas
        txtFTotal.Value = dados.F_Total
        ' Joins school year and period with a hyphen, e.g. "A" and "2" give "A-2".
        txtAnoLetivoPeriodo.Value = "{0}-{1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtNProcesso.Value = dados.NProcesso
        txtNivel.Value = dados.Nivel
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        ' Puts a fixed underscore line after the title as a space to sign; with the default title
        ' the text reads "Diretor de Turma: ____…".
        txtTituloDocente.Value = "{0}: _________________________".FormatWith(dados.TituloDocente)
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        ' The text box takes HTML, so year and class are bolded, e.g. "7" and "B" give "<b>7</b> -
        ' <b>B</b>".
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, dados.Turma)
        txtTransita.Value = dados.Transita
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()

        ' Whitespace-only text counts as blank, and the value's caption box is hidden with it so
        ' no label shows alone.
        If String.IsNullOrWhiteSpace(dados.Nivel) Then
            txtNivel.Visible = False
            Me.TextBox15.Visible = False
        End If
        If String.IsNullOrWhiteSpace(dados.MedidasApoio) Then
            txtMedidasApoio.Visible = False
            Me.TextBox52.Visible = False
        End If
        If String.IsNullOrWhiteSpace(dados.ApreciacaoGlobal) Then
            txtApreciacaoGlobal.Visible = False
            Me.TextBox62.Visible = False
        End If

        txtAulasOuDias.Value = dados.AulasOuDias
        ' Must follow the visibility checks above: the footer shows when at least one of its two
        ' blocks is still visible and hides when both are blank.
        GroupFooterSection5.Visible = txtMedidasApoio.Visible OrElse txtApreciacaoGlobal.Visible

        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource reads this stored value, so rows added after construction carry this
        ' configuration.
        ReportConfigs = conf
        If conf.DisciplinaNaMesmaPagina Then
            ' FirstDetail keeps each group header on the same page as its first detail row; None
            ' lets the header end a page by itself.
            GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Else
            GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If

        ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub


    ''' <summary>
    ''' Wraps each item with the current ReportConfigs so detail bindings can reach both the row and
    ''' the settings.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item As Formula In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        DataSource = MySource

    End Sub
    ''' <summary>
    ''' Turns the table into Formula objects through ToTypedList and then appends them as in the
    ''' typed overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' Forwards data to the embedded subreport; the main report's row list is not changed.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        Me.ParametroAvaliacao1.AddSource(source)
    End Sub

    ''' <summary>
    ''' One data row of the report: a Formula together with the configuration that applies to it.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    ''' <summary>
    ''' Layout switches, each with a default, so a new Configuracao with no settings shows address,
    ''' global evaluation and transition info and fills by process number.
    ''' </summary>
    Public Class Configuracao
        Public Property PreenchePDA As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraTransita As Boolean = True
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
        Public Property MostraMorada As Boolean = True
    End Class
    ''' <summary>
    ''' Header values for a single student; the constructor reads them all at once.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property EncEducacao As String
        Public Property MoradaEE As String
        Public Property LocalidadeEE As String
        Public Property CodigoPostalEE As String
        Public Property CicloEnsino As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NProcesso As String
        Public Property Nivel As String
        Public Property AulasOuDias As String
        Public Property AulasOuDiasPrevistas As String
        Public Property AulasOuDiasDadas As String
        Public Property AulasOuDiasAssistidas As String
        Private _A_Dadas As String
        Public Property A_Dadas As String
            Get
                ' Or evaluates both tests; a Nothing field still compares as empty in VB, so this
                ' does not throw. The "-" is written back to the field, so "0" and "  " both read
                ' as "-" from then on, while "12" stays "12".
                If _A_Dadas.NullOrWhiteSpace() Or _A_Dadas = "0" Then _A_Dadas = "-"
                Return _A_Dadas
            End Get
            Set(value As String)
                _A_Dadas = value
            End Set
        End Property
        Private _A_Assistidas As String
        Public Property A_Assistidas As String
            Get
                ' Same "-" substitution as A_Dadas, for classes attended.
                If _A_Assistidas.NullOrWhiteSpace() Or _A_Assistidas = "0" Then _A_Assistidas = "-"
                Return _A_Assistidas
            End Get
            Set(value As String)
                _A_Assistidas = value
            End Set
        End Property
        Private _A_Previstas As String
        Public Property A_Previstas As String
            Get
                ' Same "-" substitution, for planned classes.
                If _A_Previstas.NullOrWhiteSpace() Or _A_Previstas = "0" Then _A_Previstas = "-"
                Return _A_Previstas
            End Get
            Set(value As String)
                _A_Previstas = value
            End Set
        End Property
        Private _F_Injustificadas As String
        Public Property F_Injustificadas As String
            Get
                ' Same "-" substitution, for unexcused absences.
                If _F_Injustificadas.NullOrWhiteSpace() Or _F_Injustificadas = "0" Then _F_Injustificadas = "-"
                Return _F_Injustificadas
            End Get
            Set(value As String)
                _F_Injustificadas = value
            End Set
        End Property
        Private _F_Justificadas As String
        Public Property F_Justificadas As String
            Get
                ' Same "-" substitution, for excused absences.
                If _F_Justificadas.NullOrWhiteSpace() Or _F_Justificadas = "0" Then _F_Justificadas = "-"
                Return _F_Justificadas
            End Get
            Set(value As String)
                _F_Justificadas = value
            End Set
        End Property
        Private _F_Total As String
        Public Property F_Total As String
            Get
                ' Same "-" substitution, for total absences; it is not computed from the two
                ' absence counts.
                If _F_Total.NullOrWhiteSpace() Or _F_Total = "0" Then _F_Total = "-"
                Return _F_Total
            End Get
            Set(value As String)
                _F_Total = value
            End Set
        End Property
        ''' <summary>
        ''' Default title placed before the signature line unless the caller sets another.
        ''' </summary>
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property Alineas As String
        Public Property Transita As String
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String
    End Class
    ''' <summary>
    ''' One row of the subject breakdown; its text getters turn Nothing or whitespace into "".
    ''' </summary>
    Public Class Formula
        Private _Dominio As String
        Public Property Dominio As String
            Get
                ' Writes "" back to the field, so a whitespace-only Dominio reads as "" from now
                ' on.
                If _Dominio.NullOrWhiteSpace() Then _Dominio = ""
                Return _Dominio
            End Get
            Set(value As String)
                _Dominio = value
            End Set
        End Property
        Public Property ClassDominio As String
        Private _Parametro As String
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace() Then _Parametro = ""
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property
        Private _Classificacao As String
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property
        Private _SinteseDescritiva As String
        Public Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace() Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(value As String)
                ' The value is stored after going through Utils.ToHtml, so the getter returns the
                ' converted text rather than the raw value.
                _SinteseDescritiva = Utils.ToHtml(value)
            End Set
        End Property
        Public Property NotaPeriodo As String
        Public Property NotaExame As String
        Public Property Avaliacao_Qualitativa As String
        Public Property Disciplina As String
    End Class
End Class
End Namespace
