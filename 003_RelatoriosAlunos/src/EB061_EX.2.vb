' Fills a Telerik student report. The constructor copies the header values from a Construtor into
' text boxes, shows or hides sections according to a Configuracao, and stores that configuration
' in ReportConfigs. AddSource then pairs each Formula row with the stored configuration as a
' Source item and binds the whole list as DataSource, so the constructor has to run first. The
' global evaluation subreport gets its rows separately through AddSourceToAvaliacaoGlobal. The
' getters in Construtor and Formula replace blank values with "-" or "" so that empty cells still
' print something predictable.
Imports System.Collections.Generic
Imports System.Data
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data


Namespace Relatorios.Alunos
Partial Public Class EB061_EX
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox164 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each bound item exposes both the row (Data) and the report configuration (Conf), so per-row
    ''' expressions can reach either one.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    ''' <summary>
    ''' The list grows across calls: each AddSource call appends to it rather than replacing it, and
    ''' DataSource is pointed at this same list every time.
    ''' </summary>
    Dim MySource As New List(Of Source)

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtAAssistidas.Value = dados.AAssistidas
        txtADadas.Value = dados.ADadas
        txtAPrevistas.Value = dados.APrevistas

        txtFInjustificadas.Value = dados.FInjustificadas
        txtFJustificadas.Value = dados.FJustificadas
        txtFTotal.Value = dados.FTotal

        txtAnoLetivoPeriodo.Value = "{0}-{1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtAnoTurma.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        txtNomeAluno.Value = dados.NomeAluno
        txtMedidasApoio.Value = dados.MedidasApoio
        ' Null becomes "" so that ToHtml and Replace below work on a string. A blank appreciation
        ' then also hides its box and label further down.
        If dados.ApreciacaoGlobal Is Nothing Then dados.ApreciacaoGlobal = ""

        ' After HTML conversion, only CR LF pairs become <br/>, and the result is wrapped in a 9pt
        ' justified span. For example, "Bom" CRLF "aluno" renders on two lines.
        txtApreciacaoGlobal.Value = "<span style='font-size: 9pt; text-align: justify'>{0}</span>".FormatWith(ToHtml(dados.ApreciacaoGlobal).Replace(vbCrLf, "<br/>"))
        txtTituloDocente.Value = "{0}: _________________________".FormatWith(dados.TituloDocente)
        txtAlineas.Value = dados.Alineas
        txtIDRelatorio.Value = dados.IDRelatorio
        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino
        txtTransita.Value = dados.Transita

        ' The support-measures box and its label TextBox52 are hidden together when the text is
        ' empty.
        txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        Me.TextBox52.Visible = Not dados.MedidasApoio.NullOrEmpty

        Me.txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        Me.TextBox62.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty

        Me.txtAulasOuDias.Value = dados.AulasOuDias
        Me.txtAulasOuDiasAssistidas.Value = dados.AulasOuDiasAssistidas
        Me.txtAulasOuDiasDadas.Value = dados.AulasOuDiasDadas
        Me.txtAulasOuDiasPrevistas.Value = dados.AulasOuDiasPrevistas
        ' This reads the Visible flags set just above, so it must stay after them. The footer is
        ' hidden only when both the support measures and the appreciation are hidden.
        Me.GroupFooterSection4.Visible = txtMedidasApoio.Visible OrElse txtApreciacaoGlobal.Visible


        'Mostrar avaliação global, se tiver opção na configuração

        Me.SubReportAvaliacaoGlobal.Visible = conf.MostraAvaliacaoGlobal

        ' AddSource copies ReportConfigs into every Source it creates, so the configuration has to
        ' be stored here before any rows are added.
        ReportConfigs = conf

        ' With All, a subject group is kept on one page where possible. With None, the group may
        ' split across pages.
        If conf.DisciplinaNaMesmaPagina Then
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Else
            Me.GroupHeaderSection2.Group.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.None
        End If

        'Mostrar ou não o cabeçalho da morada, conforme a configuração
        Me.ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

    ''' <summary>
    ''' Each added Source references the same Configuracao instance as the report.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        DataSource = MySource
    End Sub


    ''' <summary>
    ''' Converts the table rows to Formula objects with ToTypedList and reuses the enumerable
    ''' overload, so the rows also accumulate in MySource.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Passes the rows straight to the embedded subreport. Whether the subreport is shown is
    ''' decided separately by conf.MostraAvaliacaoGlobal in the constructor.
    ''' </summary>
    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub


#Region "Construtor de Parâmetro - Classe Interna"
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

        Public Property AulasOuDias As String
        Public Property AulasOuDiasPrevistas As String
        Public Property AulasOuDiasDadas As String
        Public Property AulasOuDiasAssistidas As String

        Private _ADadas As String = "-"
        ''' <summary>
        ''' An empty, whitespace-only or "0" value is overwritten with "-" on read. For example,
        ''' setting "0" makes the report show "-". Because Or evaluates both sides, the "0"
        ''' comparison also runs when the field is Nothing, which VB string equality treats as an
        ''' empty string.
        ''' </summary>
        Public Property ADadas As String
            Get
                If _ADadas.NullOrWhiteSpace Or _ADadas = "0" Then
                    _ADadas = "-"
                    Return _ADadas
                Else
                    Return _ADadas
                End If
            End Get
            Set(value As String)
                _ADadas = value
            End Set
        End Property
        ''' <summary>
        ''' Unlike ADadas and APrevistas, this has only a "-" default and no zero check, so an
        ''' explicit "0" prints as "0".
        ''' </summary>
        Public Property AAssistidas As String = "-"
        Private _APrevistas As String = "-"
        Public Property APrevistas As String
            Get
                If _APrevistas.NullOrWhiteSpace Or _APrevistas = "0" Then
                    _APrevistas = "-"
                    Return _APrevistas
                Else
                    Return _APrevistas
                End If
            End Get
            Set(value As String)
                _APrevistas = value
            End Set
        End Property

        Public Property FInjustificadas As String = "-"
        Public Property FJustificadas As String = "-"
        Public Property FTotal As String = "-"

        ''' <summary>
        ''' Printed in front of the signature line in the constructor, for example "Diretor de
        ''' Turma: ____".
        ''' </summary>
        Public Property TituloDocente As String = "Diretor de Turma"

        Public Property Alineas As String
        Public Property Transita As String
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String


    End Class
#End Region

#Region "Configuracao do relatório - Classe Interna"
    ''' <summary>
    ''' By default, the global evaluation and the address header are shown, and subjects are not
    ''' forced onto one page.
    ''' </summary>
    Public Class Configuracao

        ' LatimNumeric
        Public Property Intercalar As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True

        ' Comun
        Public Property MostraAverbamento As Boolean = False
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property MostraMorada As Boolean = True

    End Class
#End Region

#Region "Formula - Classe Interna"
    ''' <summary>
    ''' One detail row of the main report, wrapped by Source before binding.
    ''' </summary>
    Public Class Formula

        Public Property Disc1 As String
        Public Property Classif_Disc As String
        Public Property NotaExame As String
        Public Property Classif_final As String
        Private _SD1 As String
        ''' <summary>
        ''' The value is converted to HTML when it is assigned, so text read back is already
        ''' converted. A blank stored value reads back as "".
        ''' </summary>
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace Then
                    _SD1 = ""
                    Return _SD1
                Else
                    Return _SD1
                End If
            End Get
            Set(value As String)
                _SD1 = Utils.ToHtml(value)
            End Set
        End Property

        Private _Dominio As String
        Public Property Dominio As String
            Get
                If _Dominio.NullOrWhiteSpace Then
                    _Dominio = ""
                    Return _Dominio
                Else
                    Return _Dominio
                End If
            End Get
            Set(value As String)
                _Dominio = value
            End Set
        End Property

        Private _Parametro As String
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace Then
                    _Parametro = ""
                    Return _Parametro
                Else
                    Return _Parametro
                End If
            End Get
            Set(value As String)
                _Parametro = value
            End Set
        End Property

        Private _Classificacao As String
        ''' <summary>
        ''' A blank classification displays "-", whereas a blank Dominio or Parametro displays as an
        ''' empty string.
        ''' </summary>
        Public Property Classificacao As String
            Get
                If _Classificacao.NullOrWhiteSpace Then
                    _Classificacao = "-"
                    Return _Classificacao
                Else
                    Return _Classificacao
                End If
            End Get
            Set(value As String)
                _Classificacao = value
            End Set
        End Property

        Public Property Avaliacao_Qualitativa As String
    End Class
#End Region

End Class

End Namespace
