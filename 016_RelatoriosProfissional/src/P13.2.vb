' Fills a Telerik report with one student's course record. The constructor copies the fields of a
' Construtor object into the report's text boxes and builds a few composed sentences from them. It
' also stores the given Configuracao in ReportConfigs. AddSource then wraps Formula rows, given
' directly or as a DataTable, into Source rows that pair each row with that stored configuration,
' and binds them as the report's data source. Because AddSource reads ReportConfigs, the
' constructor must run before it.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P13
    Inherits Telerik.Reporting.Report

    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDireccaoFinal As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each bound row carries both its Formula data and the configuration in effect when it was
    ''' added.
    ''' </summary>
    Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class
    Class Construtor
        Public Property NomeMod As String
        Public Property Nome As String
        Public Property DataNascimento As String
        Public Property TipoIdentificacao As String
        Public Property NumeroIdentificacao As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property NomeCurso As String
        Public Property DataXaY As String
        Public Property CargoDireccao As String
        Public Property CargoDireccaoFinal As String
        Public Property ClassificacaoFinalPAT As String
        Public Property ClassificacaoFinalCurso As String
        Public Property ClassificacaoFinalFCT As String
        Public Property DataPAT As String
        Public Property DataFCT As String
        Public Property IdentifFCT As String
        Public Property IdentifPAT As String
    End Class
    ''' <summary>
    ''' The defaults give a non-Excel report with page numbers shown, while DataFCT starts as
    ''' Nothing.
    ''' </summary>
    Class Configuracao
        Public Property RelatorioExcel As Boolean
        Public Property MostraPaginacao As Boolean
        Public Property DataFCT As String
        Public Sub New()
            RelatorioExcel = False
            MostraPaginacao = True
        End Sub
    End Class
    Class Formula
        Public Property NomeAluno As String
        Public Property NumProcesso As Int32
        Public Property Disciplina As String
        Public Property ClassificacaoFinal As String
        Public Property DesignacaoModulo As String
        Public Property Classificacao As String
        Public Property Data As String
        Public Property NumTermo As String
        Public Property NumModulos As String
    End Class
    ''' <summary>
    ''' This list is never cleared, so each AddSource call appends to the rows from earlier calls
    ''' rather than replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)
    Public Sub New(ByVal dados As Construtor, conf As Configuracao, ByVal P13a As Boolean)
        InitializeComponent()
        ' The parent names are wrapped in these tags inside the filiation sentence, so a father's
        ' name X becomes <font color="black">X</font>.
        Dim f As String = "<font color=""black"">"
        Dim e As String = "</font>"
        Utils.SetDadosComuns(Me)
        txtNome.Value = dados.Nome
        txtCargoDireccao.Value = dados.CargoDireccao
        txtCargoDireccao2.Value = dados.CargoDireccao
        txtCargoDireccao3.Value = dados.CargoDireccao
        txtCargoDireccaoFinal.Value = dados.CargoDireccaoFinal
        ' Classifications are shown with a unit suffix, so a value of 14 appears as "14 valores".
        txtClassFinalFCT.Value = "{0} valores".FormatWith(dados.ClassificacaoFinalFCT)
        txtClassFinalPAT.Value = "{0} valores".FormatWith(dados.ClassificacaoFinalPAT)
        txtDataPAT.Value = dados.DataPAT
        txtDataFCT.Value = dados.DataFCT
        txtDataNascimento.Value = dados.DataNascimento
        txtFreguesia.Value = dados.Freguesia
        txtTipoIdentificacao.Value = dados.TipoIdentificacao
        txtNumIdentificacao.Value = dados.NumeroIdentificacao
        txtConcelho.Value = dados.Concelho
        txtNomeCurso.Value = dados.NomeCurso
        txtFiliacao.Value = "Filho de {0} e de {1}".FormatWith(f & dados.NomePai & e, f & dados.NomeMae & e)
        txtTituloRelatorio.Value = "Registo Individual do Percurso Escolar {0}".FormatWith(dados.DataXaY)
        txtTextoFinal.Value = "Em face das classificações obtidas em todos os módulos, na totalidade das disciplinas que constituem o curso <b>{0}</b>, na Formação em Contexto de Trabalho e na Prova de Aptidão Profissional, o(a) aluno(a) concluiu o curso com a classificação final de  <b>{1} valores</b>.".FormatWith(dados.NomeCurso, dados.ClassificacaoFinalCurso)
        txtIdentiFCT.Value = dados.IdentifFCT
        txtIdentifPAT.Value = dados.IdentifPAT
        txtNomeMod.Value = dados.NomeMod
        ' AddSource copies this value into every Source row, so it has to be set here before any
        ' rows are added.
        ReportConfigs = conf
        ' When P13a is True, Panel4 and Panel6 are hidden; otherwise they keep their designer
        ' visibility.
        If P13a Then
            Panel4.Visible = False
            Panel6.Visible = False
        End If
    End Sub
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Dim item As Formula
        For Each item In items
            ' Each row takes the configuration current at this call, so reassigning ReportConfigs
            ' later does not change rows already added.
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next

        ' The data source is reassigned after every call, so the report is bound to the whole
        ' accumulated list each time.
        Me.DataSource = MySource
    End Sub


    Public Sub AddSource(ByVal source As DataTable)
        ' The table rows are converted to Formula objects and passed to the enumerable overload,
        ' so both paths share the same wrapping and binding.
        Me.AddSource(source.ToTypedList(Of Formula)())

    End Sub


End Class
