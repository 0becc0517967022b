' Builds a student report on a Telerik report. The constructor copies the header values from a
' Construtor object into the report's text boxes, and hides blocks whose text is blank. It then
' applies the Configuracao switches to subreport visibility, page grouping and the header.
' AddSource wraps each Formula row together with the stored configuration in a Source object and
' binds the growing list as the report's data. Construtor and Formula normalise blank or zero
' values in their getters, so the layout sees "-" or "" instead of empty fields.
Imports System.ComponentModel
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Relatorios.Alunos
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB060
    Inherits Telerik.Reporting.Report

    Private WithEvents GroupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Private WithEvents lblNumeroAluno As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Shared by every AddSource call, so repeated calls append rows rather than replace them.
    ''' </summary>
    Dim MySource As New List(Of Source)

    Sub New(ByVal dados As Construtor, conf As Configuracao)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        txtAAssistidas.Value = dados.A_Assistidas
        txtADadas.Value = dados.A_Dadas
        txtAPrevistas.Value = dados.A_Previstas
        txtFInjustificadas.Value = dados.F_Injustificadas
        txtFJustificadas.Value = dados.F_Justificadas
        txtFTotal.Value = dados.F_Total
        ' Joins the year and period with a hyphen, so "X" and "2" become "X-2".
        txtAnoLetivoPeriodo.Value = "{0}-{1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtNProcesso.Value = dados.NProcesso
        txtNivel.Value = dados.Nivel
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        ' Puts the teacher title before a colon and a blank signature line; with the Construtor
        ' default this reads "Diretor de Turma: ____".
        txtTituloDocente.Value = "{0}: _________________________".FormatWith(dados.TituloDocente)
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        ' The year and class go into an HTML box, so both appear bold with a hyphen between them.
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, dados.Turma)
        txtTransita.Value = dados.Transita
        ' The label text is the description of the chosen NumeroAluno enum value, not its name.
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription

        ' A blank level hides both the value box and TextBox15.
        If String.IsNullOrWhiteSpace(dados.Nivel) Then
            txtNivel.Visible = False
            TextBox15.Visible = False
        End If

        ' The footer visibility assigned after these checks reads the Visible flags set here, so
        ' these checks must run first.
        If String.IsNullOrWhiteSpace(dados.MedidasApoio) Then
            txtMedidasApoio.Visible = False
            TextBox52.Visible = False
        End If

        If String.IsNullOrWhiteSpace(dados.ApreciacaoGlobal) Then
            txtApreciacaoGlobal.Visible = False
            TextBox62.Visible = False
        End If

        ' With no alineas text, the whole GroupFooterSection6 is hidden rather than a single box.
        If String.IsNullOrWhiteSpace(dados.Alineas) Then
            GroupFooterSection6.Visible = False
        End If

        txtAulasOuDias.Value = dados.AulasOuDias

        'Se nao houver nem apreciacao global nem medidas de apoio, ocultar footer 
        GroupFooterSection5.Visible = (txtMedidasApoio.Visible Or txtApreciacaoGlobal.Visible)

        ' Turns the global evaluation subreport on or off; its rows still come only from
        ' AddSourceToAvaliacaoGlobal.
        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' Stored here, before any AddSource call can run, so every Source row built later carries
        ' this configuration.
        ReportConfigs = conf

        ' GroupKeepTogether.All asks Telerik to keep each GroupHeaderSection3 group on one page;
        ' None lets it split across pages.
        If (conf.DisciplinaNaMesmaPagina) Then
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.All
        Else
            GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.None
        End If

        ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

#Region " --- ROWSOURCE --- "

    ''' <summary>
    ''' Each call appends the new rows and reassigns the same list as DataSource. An empty sequence
    ''' adds nothing but still binds the list.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        MyBase.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Converts the table rows to Formula objects through ToTypedList, then uses the list overload,
    ''' so both inputs end up on the same path.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Passes the rows straight on to ParametroAvaliacao1; nothing is stored in this report.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

#End Region

#Region " --- SOURCE --- "
    ''' <summary>
    ''' Binding unit for each row: report expressions can read both the row values and the shared
    ''' configuration from the same object.
    ''' </summary>
    Public Class Source
      Public Property Data As Formula
      Public Property Conf As Configuracao
    End Class
#End Region

#Region " --- CONSTRUTOR --- "

    ''' <summary>
    ''' Holds the header values read once by the report constructor. The attendance and absence
    ''' getters below replace blank values or a plain "0" with "-".
    ''' </summary>
    Public Class Construtor

        ''' <summary>
        ''' These defaults apply unless the caller overwrites them before passing the object in.
        ''' </summary>
        Public Sub New()
            'Default Values:
            IDRelatorio = "EB060"
            TituloDocente = "Diretor de Turma"
        End Sub

        Public Property IDRelatorio As String
        Public Property Transita As String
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

        Private _A_Dadas As String
        Public Property A_Dadas() As String
            Get
                ' The replacement is written back to the field, so after one read the stored value
                ' is "-". Only the exact text "0" counts as zero, so "00" is shown as is.
                If _A_Dadas.NullOrWhiteSpace Or _A_Dadas = "0" Then
                    _A_Dadas = "-"
                End If
                Return _A_Dadas
            End Get
            Set(ByVal value As String)
                _A_Dadas = value
            End Set
        End Property

        Private _A_Assistidas As String
        Public Property A_Assistidas() As String
            Get
                ' Same rule as A_Dadas: a value of "0" is shown as "-", and the field keeps "-"
                ' afterwards.
                If _A_Assistidas.NullOrWhiteSpace Or _A_Assistidas = "0" Then
                    _A_Assistidas = "-"
                End If
                Return _A_Assistidas
            End Get
            Set(ByVal value As String)
                _A_Assistidas = value
            End Set
        End Property

        Private _A_Previstas As String
        Public Property A_Previstas() As String
            Get
                ' Same blank-or-"0" to "-" rule, also written back on read.
                If _A_Previstas.NullOrWhiteSpace Or _A_Previstas = "0" Then
                    _A_Previstas = "-"
                End If
                Return _A_Previstas
            End Get
            Set(ByVal value As String)
                _A_Previstas = value
            End Set
        End Property

        Private _F_Injustificadas As String
        Public Property F_Injustificadas() As String
            Get
                ' Same rule applied to unjustified absences.
                If _F_Injustificadas.NullOrWhiteSpace Or _F_Injustificadas = "0" Then
                    _F_Injustificadas = "-"
                End If
                Return _F_Injustificadas
            End Get
            Set(ByVal value As String)
                _F_Injustificadas = value
            End Set
        End Property

        Private _F_Justificadas As String
        Public Property F_Justificadas() As String
            Get
                ' Same rule applied to justified absences.
                If _F_Justificadas.NullOrWhiteSpace Or _F_Justificadas = "0" Then
                    _F_Justificadas = "-"
                End If
                Return _F_Justificadas
            End Get
            Set(ByVal value As String)
                _F_Justificadas = value
            End Set
        End Property

        Private _F_Total As String
        Public Property F_Total() As String
            Get
                ' The total is normalised on its own; it is not computed from the two absence
                ' counts.
                If _F_Total.NullOrWhiteSpace Or _F_Total = "0" Then
                    _F_Total = "-"
                End If
                Return _F_Total
            End Get
            Set(ByVal value As String)
                _F_Total = value
            End Set
        End Property

        Public Property TituloDocente As String

        Public Property Alineas As String

        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String

    End Class

#End Region

#Region " --- CONFIGURACAO --- "
    ''' <summary>
    ''' The report constructor reads MostraAvaliacaoGlobal, DisciplinaNaMesmaPagina, NumeroAluno and
    ''' MostraMorada. The other switches reach the layout only through the Conf property of each
    ''' Source row.
    ''' </summary>
    Public Class Configuracao
        Public Property Intercalar As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property MostraDominio As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraTransita As Boolean = True
        Public Property PreenchePDA As Boolean = True
        Public Property AlunoDoPre As Boolean = False
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
        Public Property MostraMorada As Boolean = True
    End Class
#End Region

    ''' <summary>
    ''' One data row of the report. Its text getters turn a blank value into "" and write it back,
    ''' so the layout never gets Nothing for these fields.
    ''' </summary>
    Public Class Formula
        Private _dominio As String
        Public Property Dominio() As String
            Get
                If _dominio.NullOrWhiteSpace Then
                    _dominio = ""
                End If
                Return _dominio
            End Get
            Set(ByVal value As String)
                _dominio = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the neighbouring properties, this one returns whatever was stored, including
        ''' Nothing.
        ''' </summary>
        Public Property Class_Dominio As String

        Private _parametro As String
        Public Property Parametro() As String
            Get
                If _parametro.NullOrWhiteSpace Then
                    _parametro = ""
                End If
                Return _parametro
            End Get
            Set(ByVal value As String)
                _parametro = value
            End Set
        End Property

        Private _classificacao As String
        Public Property Classificacao() As String
            Get
                If _classificacao.NullOrWhiteSpace Then
                    _classificacao = ""
                End If
                Return _classificacao
            End Get
            Set(ByVal value As String)
                _classificacao = value
            End Set
        End Property

        Private _sinteseDescritiva As String
        Public Property SinteseDescritiva() As String
            Get
                If _sinteseDescritiva.NullOrWhiteSpace Then
                    _sinteseDescritiva = ""
                End If
                Return _sinteseDescritiva
            End Get
            Set(ByVal value As String)
                ' The value is converted by Utils.ToHtml when it is set, so the getter returns the
                ' converted text, not the raw input.
                _sinteseDescritiva = Utils.ToHtml(value)
            End Set
        End Property

        Public Property Disciplina As String
        Public Property Avaliacao_Qualitativa As String

    End Class

End Class
End Namespace
