' Builds a Telerik report for one student from a Construtor that holds the header and footer
' values and a Configuracao that holds display switches. It then binds a list of Formula rows,
' each wrapped with that same configuration, as the report's data source. The constructor must run
' before AddSource, because AddSource reads the configuration the constructor stores. Section
' visibility and heights are set once in the constructor, from which optional texts are filled in.
' Rows for the main report and for the global evaluation subreport arrive either as typed lists or
' as DataTables.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB061

    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' Grows across AddSource calls: every call appends to the same list and rebinds it, so two
    ''' calls show both batches of rows.
    ''' </summary>
    Private MySource As New List(Of Source)

    Sub New(dados As Construtor, conf As Configuracao)

        ' Necessário para o suporte do designer
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAAssistidas.Value = dados.AAssistidas
        txtADadas.Value = dados.ADadas
        txtAPrevistas.Value = dados.APrevistas

        txtFInjustificadas.Value = dados.FInjustificadas
        txtFJustificadas.Value = dados.FJustificadas
        txtFTotal.Value = dados.FTotal

        ' The school year and period are joined by a hyphen with no spaces, while year and class
        ' are joined by " - ".
        txtAnoLetivoPeriodo.Value = "{0}-{1}".FormatWith(dados.AnoLetivo, dados.Periodo)
        txtAnoTurma.Value = "{0} - {1}".FormatWith(dados.Ano, dados.Turma)
        txtNomeAluno.Value = dados.NomeAluno

        '' Novo modelo
        txtMedidasApoio.Value = dados.MedidasApoio

        ' Nothing is replaced by an empty string and written back into dados, so ToHtml and
        ' Replace get a string and the visibility check below hides the field.
        If dados.ApreciacaoGlobal Is Nothing Then dados.ApreciacaoGlobal = ""
        ' ToHtml runs before line breaks become <br/>, so the added tags are not passed through
        ' it; the span sets 9pt justified text.
        Dim Apreciacao As String = "<span style='font-size: 9pt; text-align: justify'>{0}</span>".FormatWith(ToHtml(dados.ApreciacaoGlobal).Replace(vbCrLf, "<br/>"))
        txtApreciacaoGlobal.Value = Apreciacao

        ' With the default title "Diretor de Turma", this gives "Diretor de Turma:
        ' _________________________" as a signature line.
        txtTituloDocente.Value = "{0}: _________________________".FormatWith(dados.TituloDocente)

        txtAlineas.Value = dados.Alineas


        '' Rodape
        txtIDRelatorio.Value = dados.IDRelatorio

        txtEncEducacao.Value = dados.EncEducacao
        txtMorada.Value = dados.MoradaEE
        txtLocalidade.Value = dados.LocalidadeEE
        txtCodigoPostal.Value = dados.CodigoPostalEE
        txtCicloEnsino.Value = dados.CicloEnsino


        ' Each optional text is hidden together with its companion text box whenever the value is
        ' null or empty.
        txtMedidasApoio.Visible = Not dados.MedidasApoio.NullOrEmpty
        TextBox52.Visible = Not dados.MedidasApoio.NullOrEmpty

        txtApreciacaoGlobal.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty
        TextBox62.Visible = Not dados.ApreciacaoGlobal.NullOrEmpty

        txtAulasOuDias.Value = dados.AulasOuDias
        txtAulasOuDiasAssistidas.Value = dados.AulasOuDiasAssistidas
        txtAulasOuDiasDadas.Value = dados.AulasOuDiasDadas
        txtAulasOuDiasPrevistas.Value = dados.AulasOuDiasPrevistas

        ' The footer section that holds both optional texts is hidden only when both are empty.
        GroupFooterSection4.Visible = (txtMedidasApoio.Visible) OrElse (txtApreciacaoGlobal.Visible)

        ' Without Alineas, the section is hidden and shrunk to 0.1 cm instead of 0.8 cm, so it
        ' takes almost no space.
        If dados.Alineas.NullOrEmpty Then
            GroupFooterSection5.Visible = False
            GroupFooterSection5.Height = Unit.Cm(0.1)
        Else
            GroupFooterSection5.Visible = True
            GroupFooterSection5.Height = Unit.Cm(0.8)
        End If

        ' The subreport and its footer are switched together; the footer is 1 cm when shown and
        ' 0.1 cm when hidden.
        If conf.MostraAvaliacaoGlobal Then
            SubReportAvaliacaoGlobal.Visible = True
            ReportFooterSection1.Visible = True
            ReportFooterSection1.Height = Unit.Cm(1)
        Else
            SubReportAvaliacaoGlobal.Visible = False
            ReportFooterSection1.Visible = False
            ReportFooterSection1.Height = Unit.Cm(0.1)
        End If
        ' Kept for AddSource, which attaches it to every data row.
        ReportConfigs = conf
        If conf.DisciplinaNaMesmaPagina Then
            ' All keeps each group together on one page when the configuration asks for it.
            GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.All
        Else
            GroupHeaderSection2.Group.GroupKeepTogether = GroupKeepTogether.None
        End If
        ReportHeaderSection1.Visible = conf.MostraMorada

    End Sub

    ''' <summary>
    ''' Wraps each row with the stored configuration, then rebinds DataSource to the whole
    ''' accumulated list.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each formula As Formula In items
            MySource.Add(New Source() With {.Conf = ReportConfigs, .Data = formula})
        Next
        DataSource = MySource
    End Sub

    Public Sub AddSource(source As System.Data.DataTable)
        ' The table is converted to Formula objects and then goes through the typed overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As IEnumerable(Of ParametroAvaliacao.Formula))
        ' Forwarded to the subreport's own AddSource; this report keeps no copy of the rows.
        ParametroAvaliacao1.AddSource(source)
    End Sub

    Public Sub AddSourceToAvaliacaoGlobal(source As System.Data.DataTable)
        ParametroAvaliacao1.AddSource(source)
    End Sub

    ''' <summary>
    ''' Pairs each row with the configuration, so bindings inside a row can read the display
    ''' switches.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Construtor
        Public Property IDRelatorio As String = "EB061"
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
        ''' <summary>
        ''' Attendance and absence counts default to "-", so any that are never set print as a dash.
        ''' </summary>
        Public Property ADadas As String = "-"
        Public Property AAssistidas As String = "-"
        Public Property APrevistas As String = "-"
        Public Property FInjustificadas As String = "-"
        Public Property FJustificadas As String = "-"
        Public Property FTotal As String = "-"
        Public Property TituloDocente As String = "Diretor de Turma"

        '' Novos dados
        Public Property Alineas As String
        Public Property ApreciacaoGlobal As String

        Public Property MedidasApoio As String

        Public Property AulasOuDias As String
        Public Property AulasOuDiasPrevistas As String
        Public Property AulasOuDiasDadas As String
        Public Property AulasOuDiasAssistidas As String
    End Class

    Public Class Configuracao
        ''' <summary>
        ''' By default, the global evaluation and the address are shown and groups may split across
        ''' pages.
        ''' </summary>
        Public Property Intercalar As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property MostraAvaliacaoGlobal As Boolean = True
        Public Property DisciplinaNaMesmaPagina As Boolean = False
        Public Property MostraMorada As Boolean = True
    End Class

    Public Class Formula

        Public Property Disc1 As String
        Public Property Classif_Disc As String

        Public Property Dominio As String
            Get
                ' A blank or whitespace value is stored back as "" on first read, so bindings
                ' never see Nothing.
                If _Dominio.NullOrWhiteSpace Then _Dominio = ""
                Return _Dominio
            End Get
            Set(value As String)
                _Dominio = value
            End Set
        End Property
        Public Property Parametro As String
            Get
                If _Parametro.NullOrWhiteSpace Then _Parametro = ""
                Return _Parametro
            End Get
            Set(value As String)
                _Parametro = (value)
            End Set
        End Property
        Public Property Classificacao As String
            Get
                ' A missing classification reads as "-" instead of blank.
                If _Classificacao.NullOrWhiteSpace Then _Classificacao = "-"
                Return _Classificacao
            End Get
            Set(value As String)
                _Classificacao = (value)
            End Set
        End Property
        Public Property SD1 As String
            Get
                If _SD1.NullOrWhiteSpace Then _SD1 = "-"
                Return _SD1
            End Get
            Set(value As String)
                ' The value is converted with ToHtml when set; the getter's blank check therefore
                ' applies to the converted text and turns it into "-".
                _SD1 = Utils.ToHtml(value)
            End Set
        End Property

        Private _Dominio, _Parametro, _Classificacao, _SD1 As String


    End Class

End Class
End Namespace
