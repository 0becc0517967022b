' Fills a Telerik report from a Construtor object and binds its detail rows, each row pairing a
' Formula with the report's Configuracao. The constructor writes the header and footer text boxes
' and calls SetDadosComuns before reading DadosComuns for the logo. It then compacts a footer
' section when its texts are empty and applies the configuration flags. The constructor must run
' before AddSource, because AddSource attaches the ReportConfigs it stores to every row. The
' global-assessment subreport gets its rows separately through AddSourceToAvaliacaoGlobal.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EA056
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Rows build up across calls: each AddSource call appends to this list and sets the same list
    ''' as DataSource again, so a second call adds rows rather than replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub New(dados As Construtor, conf As Configuracao)
        InitializeComponent()
        SetDadosComuns(Me)

        ' Joins the school year and period with " - " between them.
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        ' The title is followed by a blank line, drawn with underscores, for writing next to it;
        ' TituloDocente defaults to "Diretor de Turma".
        txtTituloDocente.Value = "{0}: _______________________________".FormatWith(dados.TituloDocente)
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        txtApreciacaoGlobal.Value = dados.ApreciacaoGlobal
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        ' Ano and Turma are both shown in bold, but only Turma is converted with ToHtml first.
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, dados.Turma.ToHtml())
        txtTransita.Value = dados.Transita
        txtNivel.Value = dados.Nivel
        txtNProcesso.Value = dados.NProcesso
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()

        ' With no support measures, the text and its label are removed and the global-appreciation
        ' pair moves up to the top of the section, which shrinks by 1.6 cm.
        If dados.MedidasApoio.NullOrEmpty Then
            GroupFooterSection4.Items.Remove(txtMedidasApoio)
            GroupFooterSection4.Items.Remove(TextBox52)
            TextBox62.Location = New PointU(Unit.Cm(0.02645833231508732), Unit.Cm(0.1))
            txtApreciacaoGlobal.Location = New PointU(Unit.Cm(0.02645833231508732), Unit.Cm(0.61))
            GroupFooterSection4.Height -= Unit.Cm(1.6)
        End If

        ' This check is independent of the previous one, so when both texts are empty both pairs
        ' are removed and the section shrinks by 3.2 cm in total.
        If dados.ApreciacaoGlobal.NullOrEmpty Then
            GroupFooterSection4.Items.Remove(txtApreciacaoGlobal)
            GroupFooterSection4.Items.Remove(TextBox62)
            GroupFooterSection4.Height -= Unit.Cm(1.6)
        End If

        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal
        ' Stored so that AddSource can attach the same configuration to every row.
        ReportConfigs = conf

        ' FirstDetail keeps each group header on the same page as its first detail row; None lets
        ' the header be split from it.
        If conf.DisciplinaNaMesmaPagina Then
            Me.GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.FirstDetail
        Else
            Me.GroupHeaderSection3.Group.GroupKeepTogether = GroupKeepTogether.None
        End If

        ' A logo is placed only for this kind of course, and only in one of three slots; a
        ' position outside those three leaves all logo boxes unchanged.
        If dados.CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each Formula is wrapped with the shared configuration, so expressions on a row can read both
    ''' the row data and the settings.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        Me.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Turns the table rows into Formula objects with ToTypedList, then reuses the list overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' Both overloads hand the data straight to the subreport's own AddSource.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Configuracao
        Public Property MostraTransita As Boolean = True
        Public Property Intercalar As Boolean = False
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property ValorSePDAFaltasZero As String = "--"
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
    End Class

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property EncEducacao As String
        Public Property MoradaEE As String
        Public Property LocalidadeEE As String
        Public Property CodigoPostalEE As String
        Public Property CursoEcoFinanciado As Boolean
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String
        Public Property CicloEnsino As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NProcesso As String
        Public Property Nivel As String
        Public Property Transita As String
        Public Property TituloDocente As String = "Diretor de Turma"
        Public Property Alineas As String
    End Class

    Public Class Formula
        Private _Parametro As String
        Private _Classificacao As String
        Private _SinteseDescritiva As String
        Private _grau As String

        Public Property Disciplina As String
        Public Property Avaliacao_Qualitativa As String

        ''' <summary>
        ''' True when Dominio holds text, and False when it is Nothing or empty.
        ''' </summary>
        Public ReadOnly Property TemDominio As Boolean
            Get
                Return If(Dominio.NullOrEmpty, False, True)
            End Get
        End Property

        Public Property Dominio As String
        Public Property Parametro As String
            Get
                ' A null or whitespace value is replaced by "" and saved, so the report never gets
                ' Nothing from this property and later reads skip the check.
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
        Public Property Class_Dominio As String
        Public Property A_Dadas As Integer
        Public Property A_Assistidas As Integer
        Public Property A_Previstas As Integer
        Public Property F_Injustificadas As Integer
        Public Property F_Justificadas As Integer
        Public Property F_Total As Integer
        Public Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace() Then
                    _SinteseDescritiva = ""
                End If
                Return _SinteseDescritiva
            End Get
            Set(value As String)
                ' Stored already converted with ToHtml, so the getter returns HTML text. The
                ' getter still turns null or whitespace into "".
                _SinteseDescritiva = value.ToHtml()
            End Set
        End Property
        Public Property Grau As String
            Get
                ' A grade of "0" is treated as no grade: if Grau is set to "0", it reads back as
                ' "".
                If _grau.NullOrWhiteSpace() Or _grau = "0" Then
                    _grau = ""
                End If
                Return _grau
            End Get
            Set(value As String)
                _grau = value
            End Set
        End Property
    End Class

End Class
End Namespace
