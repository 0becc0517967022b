' Builds a Telerik class-report from the constructor's parameters. The constructor packs the
' header values into a Formula object held in Source, hands the six tables, six subreports,
' display flags and shading styles to the base class's Initialize, then applies FormatoRelatorio.
' SetToReport must run afterwards and before data is set: it registers a text box with
' DecreaseFontSize, prepares the subreports, and only then binds DataSource to Source.
Namespace Relatorios.Alunos
Partial Public Class EB059
    Inherits EB013Worker

    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class attach to these controls' events.
    ''' </summary>
    Private WithEvents TextBox197 As Telerik.Reporting.TextBox
    Private WithEvents TextBox198 As Telerik.Reporting.TextBox
    Private WithEvents TextBox199 As Telerik.Reporting.TextBox
    Private WithEvents TextBox200 As Telerik.Reporting.TextBox
    Private WithEvents txtnivel6 As Telerik.Reporting.TextBox
    Private WithEvents txtano6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox204 As Telerik.Reporting.TextBox
    Private WithEvents TextBox205 As Telerik.Reporting.TextBox
    Private WithEvents TextBox206 As Telerik.Reporting.TextBox
    Private WithEvents TextBox207 As Telerik.Reporting.TextBox
    Private WithEvents TextBox208 As Telerik.Reporting.TextBox
    Private WithEvents TextBox209 As Telerik.Reporting.TextBox
    Private WithEvents TextBox210 As Telerik.Reporting.TextBox
    Private WithEvents TextBox211 As Telerik.Reporting.TextBox
    Private WithEvents TextBox212 As Telerik.Reporting.TextBox
    Private WithEvents TextBox213 As Telerik.Reporting.TextBox
    Private WithEvents TextBox214 As Telerik.Reporting.TextBox
    Private WithEvents TextBox215 As Telerik.Reporting.TextBox
    Private WithEvents txtColAverbamentos6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox217 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox


    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal turma As String, ByVal escola As String, ByVal anoCabecalho As String, ByVal periodo As String, ByVal legendas As String, ByVal dt As String, ByVal professorTitular As String, ByVal orgaoGestao As String, _
                   ByVal comSombreado As Boolean, ByVal escondeDiretor As Boolean, ByVal escondeDT As Boolean, ByVal escondeData As Boolean, _
                    ByVal escondeAverbamentos As Boolean, ByVal nomeOrgaoGestao As String, ByVal MostraColunaMencoes As Boolean, ByVal MostraEstatitistica As Boolean, Optional ByVal MostraColunaAnoNivel As Boolean = True)


        MyBase.New()
        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        'populate all of the fields in the report header by setting the data source
        Utils.SetDadosComuns(Me)
        ' Only header and display options go into Source. escondeAverbamentos,
        ' MostraColunaMencoes, MostraEstatitistica and MostraColunaAnoNivel are not stored here;
        ' they reach the report only through Initialize and FormatoRelatorio.
        Me.Source = New EB013_interface.Formula With {.IDRelatorio = idrelatorio, .AnoLetivo = anoLetivo, .Turma = turma, .Escola = escola, .AnoCabecalho = anoCabecalho, .Periodo = periodo, .Legendas = legendas, .DT = dt, .ProfessorTitular = professorTitular, .OrgaoGestao = orgaoGestao,
            .ComSombreado = comSombreado, .EscondeDiretor = escondeDiretor, .EscondeDT = escondeDT, .EscondeData = escondeData, .NomeOrgaoGestao = nomeOrgaoGestao}

        ' Tables and subreports are passed in matching order, Table1 with SubReport1 through
        ' Table6 with SubReport6, followed by the flags and the six shading styles.
        Initialize(Table1, Table2, Table3, Table4, Table5, Table6, SubReport1, SubReport2, SubReport3, SubReport4, SubReport5, SubReport6, escondeAverbamentos, comSombreado, MostraEstatitistica, MostraColunaMencoes, SemSombreadoAte10, SemSombreadoMais10, ComSombreadoAte10, ComSombreadoMais10, SemSombreadoMais20, ComSombreadoMais20)


        FormatoRelatorio(MostraColunaAnoNivel)

        Me.comSombreado = comSombreado

    End Sub

    ''' <summary>
    ''' Overloads hides any base SetToReport with the same name.
    ''' </summary>
    Public Overloads Sub SetToReport()
        'Called prior to data being set (with setdatasource) to report

        Dim dcf As New DecreaseFontSize(Me)
        ' Pass "txtAbcenses" with the numbers 3 and 1 to the DecreaseFontSize helper built for
        ' this report.
        dcf.AddTextBox("txtAbcenses", 3, 1)

        ImplementaSubReports()


        ' Binding comes last, so the report reads Source only after the subreports are prepared.
        DataSource = Source

    End Sub

End Class
End Namespace
