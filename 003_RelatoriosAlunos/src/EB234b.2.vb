' Fills a Telerik report for one pupil. The constructor copies header values from a Construtor
' object onto text boxes and hides empty sections. It also shows or hides parts of the layout from
' the flags of a Configuracao, which it stores in ReportConfigs. Detail rows come later through
' AddSource, which pairs each Formula with that same configuration in a Source and binds the
' growing list as the report's DataSource. Global evaluation rows go separately to the
' ParametroAvaliacao1 subreport, and the nested Construtor and Formula classes turn blank values
' into "-" or "" in their getters.
Imports System.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB234b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Accumulates rows across every AddSource call and is never cleared, so a second call appends
    ''' to the rows already bound instead of replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)

#Region "Construtores"
    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()

        ' Definições dos valores dos campos que estão no cabeçalho.
        Utils.SetDadosComuns(Me)

        ' Dados que vêm na classe construtora.
        txtAAssistidas.Value = dados.A_Assistidas
        txtADadas.Value = dados.A_Dadas
        txtAPrevistas.Value = dados.A_Previstas
        txtFInjustificadas.Value = dados.F_Injustificadas
        txtFJustificadas.Value = dados.F_Justificadas
        txtFTotal.Value = dados.F_Total
        ' Joins year and period with a hyphen followed by one space, so values "X" and "Y" give
        ' "X- Y".
        txtAnoLetivoPeriodo.Value = "{0}- {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtNProcesso.Value = dados.NProcesso
        txtNivel.Value = dados.Nivel
        txtNomeAluno.Value = dados.NomeAluno
        pbFotoAluno.Value = dados.FotoAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        ' Produces a signature line from the title, e.g. the default "Diretor de Turma" gives
        ' "Diretor de Turma: " followed by underscores.
        txtTituloDocente.Value = "{0}: _________________________".FormatWith(dados.TituloDocente)
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        ' Set as HTML so that year and class both render bold, joined by " - ".
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, dados.Turma)
        txtTransita.Value = dados.Transita
        ' Shows the text that GetDescription returns for the configured NumeroAluno value, which
        ' defaults to Processo.
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()

        ' Transita stays visible only when MostraTransita is true and Intercalar is false. With
        ' the defaults (True, False) it shows; setting Intercalar to True hides it whatever
        ' MostraTransita says.
        txtTransita.Visible = True
        If Not conf.MostraTransita OrElse conf.Intercalar Then
            txtTransita.Visible = False
        End If

        ' A blank or whitespace-only value hides the box together with TextBox15; the same pattern
        ' follows for MedidasApoio with TextBox52 and ApreciacaoGlobal with TextBox62.
        If String.IsNullOrWhiteSpace(dados.Nivel) Then
            txtNivel.Visible = False
            TextBox15.Visible = False
        End If

        If String.IsNullOrWhiteSpace(dados.MedidasApoio) Then
            txtMedidasApoio.Visible = False
            TextBox52.Visible = False
        End If

        If String.IsNullOrWhiteSpace(dados.ApreciacaoGlobal) Then
            txtApreciacaoGlobal.Visible = False
            TextBox62.Visible = False
        End If

        ' Blank Alineas hides the whole GroupFooterSection6 rather than a single box.
        If String.IsNullOrWhiteSpace(dados.Alineas) Then
            GroupFooterSection6.Visible = False
        End If

        ' This must run after the MedidasApoio and ApreciacaoGlobal checks above, because the
        ' footer's visibility is computed from the Visible flags they set.
        txtAulasOuDias.Value = dados.AulasOuDias

        ' Ao menos uma das informações deve ser exibida para que o footer da página seja exibido.
        GroupFooterSection5.Visible = txtMedidasApoio.Visible OrElse txtApreciacaoGlobal.Visible
        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource reads ReportConfigs, so every Source row shares this same Configuracao
        ' instance.
        ReportConfigs = conf

        ' True keeps each group of GroupHeaderSection3 together on one page; False lets it break
        ' across pages.
        If conf.DisciplinaNaMesmaPagina Then
            GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Else
            GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If

        ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

#End Region

#Region "Métodos/Funções"

    ''' <summary>
    ''' Wraps each Formula in a Source with the current ReportConfigs, appends it and then reassigns
    ''' DataSource to the whole list. An empty input adds nothing but still rebinds the existing
    ''' list.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each f As Formula In items
            MySource.Add(New Source() With {.Conf = ReportConfigs, .Data = f})
        Next

        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to Formula objects with ToTypedList and reuses the enumerable
        ' overload, so both paths build rows the same way.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Passes the rows unchanged to the ParametroAvaliacao1 subreport; the DataTable overload below
    ''' does the same.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(ByVal source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub
#End Region

#Region "Inner classes"

    ''' <summary>
    ''' Row type bound to the report: each row carries one Formula and the Configuracao given to the
    ''' constructor.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    '' Classe de construção usada "constructor" (sub new() no VB.NET) - HACK - limitação do reposting services (chamar via SOAP)
    Public Class Construtor
        ''' <summary>
        ''' Default identifier copied into txtIDRelatorio by the report constructor.
        ''' </summary>
        Public Property IDRelatorio() As String = "EB234b"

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

        ''' <summary>
        ''' The getter of each of the six attendance and absence properties applies the same rule.
        ''' Nothing, whitespace or exactly "0" is replaced by "-" and written back to the field. So
        ''' "0" reads as "-", while "00" or " 0" are returned unchanged.
        ''' </summary>
        Private _A_Dadas As String
        Public Property A_Dadas As String
            Get
                If _A_Dadas.NullOrWhiteSpace Or _A_Dadas = "0" Then _A_Dadas = "-"
                Return _A_Dadas
            End Get
            Set(ByVal value As String)
                _A_Dadas = value
            End Set
        End Property
        Private _A_Assistidas As String
        Public Property A_Assistidas As String
            Get
                If _A_Assistidas.NullOrWhiteSpace Or _A_Assistidas = "0" Then _A_Assistidas = "-"
                Return _A_Assistidas
            End Get
            Set(ByVal value As String)
                _A_Assistidas = value
            End Set
        End Property
        Private _A_Previstas As String
        Public Property A_Previstas As String
            Get
                If _A_Previstas.NullOrWhiteSpace Or _A_Previstas = "0" Then _A_Previstas = "-"
                Return _A_Previstas
            End Get
            Set(ByVal value As String)
                _A_Previstas = value
            End Set
        End Property
        Private _F_Injustificadas As String
        Public Property F_Injustificadas As String
            Get
                If _F_Injustificadas.NullOrWhiteSpace Or _F_Injustificadas = "0" Then _F_Injustificadas = "-"
                Return _F_Injustificadas
            End Get
            Set(ByVal value As String)
                _F_Injustificadas = value
            End Set
        End Property
        Private _F_Justificadas As String
        Public Property F_Justificadas As String
            Get
                If _F_Justificadas.NullOrWhiteSpace Or _F_Justificadas = "0" Then _F_Justificadas = "-"
                Return _F_Justificadas
            End Get
            Set(ByVal value As String)
                _F_Justificadas = value
            End Set
        End Property
        Private _F_Total As String
        Public Property F_Total As String
            Get
                If _F_Total.NullOrWhiteSpace Or _F_Total = "0" Then _F_Total = "-"
                Return _F_Total
            End Get
            Set(ByVal value As String)
                _F_Total = value
            End Set
        End Property
        ''' <summary>
        ''' Default title used to build the signature line in the report constructor.
        ''' </summary>
        Public Property TituloDocente() As String = "Diretor de Turma"
        Public Property Alineas As String
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String
        Public Property FotoAluno As Image
    End Class


    ''' <summary>
    ''' Switches read by the report constructor; the defaults show Transita, the global evaluation
    ''' and the address header, and let discipline groups split across pages.
    ''' </summary>
    Public Class Configuracao
        Public Property Intercalar() As Boolean = False
        Public Property MostraAvaliacaoGlobal() As Boolean = True
        Public Property MostraDominio As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraTransita As Boolean = True
        Public Property PreenchePDA As Boolean = True
        Public Property AlunoDoPre As Boolean = False
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
        Public Property MostraMorada As Boolean = True
    End Class

    Public Class Formula

        Private _Dominio As String
        Public Property Dominio As String
            Get
                ' Blank domain text reads as "" and is stored back, so bindings get an empty
                ' string instead of Nothing; the other text getters below follow the same rule.
                If _Dominio.NullOrWhiteSpace Then _Dominio = ""
                Return _Dominio
            End Get
            Set(ByVal value As String)
                _Dominio = value
            End Set
        End Property
        Public Property Class_Dominio As String
        Private _Parametro As String
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace Then _Parametro = ""
                Return _Parametro
            End Get
            Set(ByVal value As String)
                _Parametro = value
            End Set
        End Property
        Private _Classificacao As String
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(ByVal value As String)
                _Classificacao = value
            End Set
        End Property

        Private _SinteseDescritiva As String
        Public Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(ByVal value As String)
                ' Stores the value after Utils.ToHtmlTextBox converts it, so the getter returns
                ' the converted text, or "" when that result is blank.
                _SinteseDescritiva = Utils.ToHtmlTextBox(value)
            End Set
        End Property

        Private _SinteseParametro As String
        Public Property SinteseParametro As String
            Get
                If _SinteseParametro.NullOrWhiteSpace Then _SinteseParametro = ""
                Return _SinteseParametro
            End Get
            Set(ByVal value As String)
                ' Converted on set like SinteseDescritiva, so reading the property never repeats
                ' the conversion.
                _SinteseParametro = Utils.ToHtmlTextBox(value)
            End Set
        End Property

        Public Property Disciplina As String
        Public Property Avaliacao_Qualitativa As String
    End Class

#End Region


End Class
End Namespace
