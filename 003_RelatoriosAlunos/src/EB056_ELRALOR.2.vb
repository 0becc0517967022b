' Builds a Telerik student report by filling its text boxes and visibility from a Construtor
' holding the student's data and a Configuracao holding display options, both passed to the
' constructor. Each Formula row is then wrapped with the stored configuration in a Source and
' appended to one list that serves as the report's DataSource. The constructor must run before
' AddSource, because AddSource copies ReportConfigs into every row. Rows for the global evaluation
' subreport go through separate overloads to ParametroAvaliacao1.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB056_ELRALOR

    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' With the default TituloDocente, the next line produces "O Diretor de Turma".
        txtAnoLetivoPeriodo.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtTituloDocente.Value = "O {0}".FormatWith(dados.TituloDocente)
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        ' A null ApreciacaoGlobal becomes "" before HTML conversion, and line breaks are turned
        ' into <br/> only after conversion, so the inserted tags are not themselves converted.
        txtApreciacaoGlobal.Value = "<span style='font-size: 10pt; text-align: justify'>{0}</span>".FormatWith(ToHtml(If(dados.ApreciacaoGlobal, "")).Replace(vbNewLine, "<br/>"))
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        htmlTurma.Value = "<b>{0}</b> - <b>{1}</b>".FormatWith(dados.Ano, Utils.ToHtml(dados.Turma))

        ' Each value box is hidden together with its companion box when its text is null or empty.
        txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        TextBox52.Visible = Not dados.MedidasApoio.NullOrEmpty
        txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        TextBox62.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty

        txtTransita.Value = dados.Transita
        txtNivel.Value = dados.Nivel
        txtNProcesso.Value = dados.NProcesso
        lblNumeroAluno.Value = conf.NumeroAluno.GetDescription()
        txtECT.Value = dados.ECT
        txtPAF.Value = dados.PAF
        ' The Integer 1 or 0 converts to True or False, so the footer shows only if at least one
        ' of the two sections above is visible.
        GroupFooterSection4.Visible = If(txtMedidasApoio.Visible OrElse txtApreciacaoGlobal.Visible, 1, 0)
        HtmlTextBox2.Value = "<b>Legenda:</b> CF » Classificação final; P » Aulas previstas; D » Aulas dadas; A » Aulas assistidas; J » Faltas justificadas; I » Faltas injustificadas; T » Total de faltas; " & dados.Alineas

        SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource reads ReportConfigs, so rows added before this assignment would carry no
        ' configuration.
        ReportConfigs = conf
        ' With All, Telerik tries to keep each group in this section on one page; None lets it
        ' split across pages.
        If conf.DisciplinaNaMesmaPagina Then
            Me.GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Else
            Me.GroupHeaderSection3.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If

    End Sub

    ''' <summary>
    ''' Holds one row of the main report's data.
    ''' </summary>
    Public Class Formula
        Property Disciplina As String
        Property Avaliacao_Qualitativa As String
        ''' <summary>
        ''' True for any Dominio that is neither null nor empty.
        ''' </summary>
        ReadOnly Property TemDominio As Boolean
            Get
                Return Not Dominio.NullOrEmpty()
            End Get
        End Property
        Property Dominio As String
        Private _Parametro As String
        Property Parametro As String
            Get
                ' Null or whitespace is stored back as "", so a value set to "  " reads as "".
                If _Parametro.NullOrWhiteSpace() Then _Parametro = ""
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property
        Private _Classificacao As String
        Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace() Then _Classificacao = ""
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property
        Property Class_Dominio As String
        Property A_Dadas As Integer
        Property A_Assistidas As Integer
        Property A_Previstas As Integer
        Property F_Injustificadas As Integer
        Property F_Justificadas As Integer
        Property F_Total As Integer
        Private _SinteseDescritiva As String
        Property SinteseDescritiva As String
            Get
                If _SinteseDescritiva.NullOrWhiteSpace() Then _SinteseDescritiva = ""
                Return _SinteseDescritiva
            End Get
            Set(value As String)
                ' Conversion happens on set, so the getter's whitespace check runs on the
                ' converted text.
                _SinteseDescritiva = Utils.ToHtml(value)
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Holds the student data that the constructor copies into the report's fields.
    ''' </summary>
    Public Class Construtor
        Property IDRelatorio As String = "EB056"

        Property EncEducacao As String
        Property MoradaEE As String
        Property LocalidadeEE As String
        Property CodigoPostalEE As String
        Property MedidasApoio As String
        Property ApreciacaoGlobal As String
        Property CicloEnsino As String
        Property Periodo As String
        Property Ano As String
        Property AnoLetivo As String
        Property Turma As String
        Property NomeAluno As String
        Property NProcesso As String
        Property Nivel As String
        Property Transita As String
        Property TituloDocente As String = "Diretor de Turma"
        Property Alineas As String
        Property ECT As String
        Property PAF As String
    End Class

    ''' <summary>
    ''' Display options with their defaults; the constructor uses MostraAvaliacaoGlobal for the
    ''' subreport's visibility and DisciplinaNaMesmaPagina for page grouping.
    ''' </summary>
    Public Class Configuracao
        Property MostraTransita As Boolean = True
        Property Intercalar As Boolean = False
        Property MostraNotaDominio As Boolean = False
        Property MostraDominio As Boolean = False
        Property MostraAvaliacaoGlobal As Boolean = True
        Property ValorSePDAFaltasZero As String = "--"
        Property DisciplinaNaMesmaPagina As Boolean = False
        Property NumeroAluno As Enums.NumeroAluno = Enums.NumeroAluno.Processo
    End Class

    ''' <summary>
    ''' Shared by every AddSource call, so repeated calls append rows instead of replacing them.
    ''' </summary>
    Dim MySource As New List(Of Source)
    ''' <summary>
    ''' Pairs each data row with the configuration so report bindings can reach both from one item.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    ''' <summary>
    ''' Shadows hides any base member of the same name; DataSource is set again to the same list
    ''' after each batch.
    ''' </summary>
    Public Shadows Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New EB056_ELRALOR.Source With {
                .Conf = ReportConfigs,
                .Data = item
            })
        Next

        Me.DataSource = MySource
    End Sub
    Public Shadows Sub AddSource(source As System.Data.DataTable)
        ' The table's rows are converted to Formula objects, then go through the list overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Both overloads pass rows unchanged to the embedded ParametroAvaliacao1 report.
    ''' </summary>
    Public Shadows Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub
    Public Shadows Sub AddSourceToAvaliacaoGlobal(source As System.Data.DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub
End Class
End Namespace
