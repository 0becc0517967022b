' Sets up a Telerik report on top of EB013Worker. The constructor builds the designer layout and
' applies shared defaults. It then replaces the header data with a Formula built from its
' arguments and passes six tables and six subreports to Initialize, along with display flags and
' shading styles. SetToReport runs after construction: it shrinks the font of one named text box,
' fills the subreports, and only then binds the report to Source, which both methods share.
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB059_ComFaltasTotais
    Inherits EB013Worker

    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents txtnivel6 As Telerik.Reporting.TextBox
    Private WithEvents txtano6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox
    Private WithEvents TextBox152 As Telerik.Reporting.TextBox
    Private WithEvents TextBox154 As Telerik.Reporting.TextBox
    Private WithEvents TextBox156 As Telerik.Reporting.TextBox
    Private WithEvents TextBox157 As Telerik.Reporting.TextBox
    Private WithEvents TextBox158 As Telerik.Reporting.TextBox
    Private WithEvents TextBox172 As Telerik.Reporting.TextBox
    Private WithEvents TextBox174 As Telerik.Reporting.TextBox
    Private WithEvents TextBox175 As Telerik.Reporting.TextBox
    Private WithEvents TextBox176 As Telerik.Reporting.TextBox
    Private WithEvents TextBox177 As Telerik.Reporting.TextBox
    Private WithEvents txtColAverbamentos6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox179 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' escondeAverbamentos, MostraColunaMencoes and MostraEstatitistica are not stored in Source;
    ''' they reach the report only through Initialize. MostraColunaAnoNivel is True when the caller
    ''' omits it.
    ''' </summary>
    Public Sub New(ByVal idrelatorio As String,
                        ByVal anoLetivo As String,
                        ByVal turma As String,
                        ByVal escola As String,
                        ByVal anoCabecalho As String,
                        ByVal periodo As String,
                        ByVal legendas As String,
                        ByVal dt As String,
                        ByVal orgaoGestao As String,
                        ByVal professorTitular As String,
                        ByVal comSombreado As Boolean,
                        ByVal escondeDiretor As Boolean,
                        ByVal escondeDT As Boolean,
                        ByVal escondeData As Boolean,
                        ByVal escondeAverbamentos As Boolean,
                        ByVal nomeOrgaoGestao As String,
                        ByVal MostraColunaMencoes As Boolean,
                        ByVal MostraEstatitistica As Boolean,
                        Optional ByVal MostraColunaAnoNivel As Boolean = True)

        ' Cria relatório
        MyBase.New()

        'Este método não sofre alterações
        InitializeComponent()

        'este método seta os dados comuns a todos no arquivo DadosComuns. Se quiser sobrescrever chame depois, como estamos fazendo nas linhas abaixo
        Utils.SetDadosComuns(Me)

        'altera os itens padrao do cabecalho
        Me.Source = New EB013_interface.Formula With {
                        .IDRelatorio = idrelatorio,
                        .AnoLetivo = anoLetivo,
                        .Turma = turma,
                        .Periodo = periodo,
                        .AnoCabecalho = anoCabecalho,
                        .Legendas = legendas,
                        .Escola = escola,
                        .DT = dt,
                        .OrgaoGestao = orgaoGestao,
                        .ProfessorTitular = professorTitular,
                        .ComSombreado = comSombreado,
                        .EscondeDiretor = escondeDiretor,
                        .EscondeDT = escondeDT,
                        .EscondeData = escondeData,
                        .NomeOrgaoGestao = nomeOrgaoGestao}


        ' Each table is paired by position with a subreport. The arguments also carry the flags
        ' not kept in Source and the six shading style objects. This runs after Source is
        ' replaced, so the header override is already in place.
        Initialize(Table1, Table2, Table3, Table4, Table5, Table6, SubReport1, SubReport2, SubReport3, SubReport4, SubReport5, SubReport6, escondeAverbamentos, comSombreado, MostraEstatitistica, MostraColunaMencoes,
                   SemSombreadoAte10, SemSombreadoMais10, ComSombreadoAte10, ComSombreadoMais10, SemSombreadoMais20, ComSombreadoMais20)

        ' Runs as the last step of the constructor, after Initialize, and receives only the
        ' optional column flag.
        FormatoRelatorio(MostraColunaAnoNivel)

    End Sub

    Public Sub SetToReport()
        ' Reduz as fontes para os conteudos definidos
        Dim fontSizer As New DecreaseFontSize(Me)
        ' The values 3 and 1.0 are passed unchanged to DecreaseFontSize for the text box named
        ' txtAbcenses, and the name is used exactly as spelled.
        fontSizer.AddTextBox("txtAbcenses", 3, 1.0)

        ' The subreports are filled before the data binding below, so they are in place when
        ' DataSource is set.
        ImplementaSubReports()

        'Vincula os dados ao relatório
        Me.DataSource = Me.Source
    End Sub

End Class
End Namespace
