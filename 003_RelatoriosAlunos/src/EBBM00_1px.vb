' Builds a student report whose sections are filled at run time with questionnaire subreports. The
' constructor lays out the report and applies shared data. The caller then calls
' SetSubReportQuestionario once per section. Each call wraps the question list in a new
' questionnaire report and attaches it through atribuirSub, which also shows the section that
' holds it. An optional flag adds a page break before the footer of the questionnaire subreport.
Namespace Relatorios.Alunos
Partial Public Class EBBM00_1px
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so it receives the fully built report rather than an
        ' empty one.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetSubReportQuestionario(ByVal dados As List(Of SubQuestionarios_Perguntas.Formula), ByVal SubReport As EBBM00_1px.Formula.ReportEnum, Optional ByVal onNextPage As Boolean = False)
        Dim report As Telerik.Reporting.InstanceReportSource
        Dim _Relatorio As Relatorios.Alunos.SubQuestionarios_Perguntas.Relatorio
        ' An empty list returns before anything is created, so the target subreport keeps its
        ' current source and visibility.
        If dados.Count = 0 Then Exit Sub
        report = New Telerik.Reporting.InstanceReportSource
        _Relatorio = New Relatorios.Alunos.SubQuestionarios_Perguntas.Relatorio
        _Relatorio.SetToReport(dados, SubQuestionarios_Perguntas.EStyle.normalStyle, False, False, True)
        report.ReportDocument = _Relatorio
        ' Each enum value maps to exactly one subreport field; a value not listed here builds the
        ' report but attaches it nowhere.
        Select Case SubReport
            Case Formula.ReportEnum.SubRepID
                atribuirSub(SubRepID, report)
            Case Formula.ReportEnum.SubRepActDados
                atribuirSub(SubRepActDados, report)
            Case Formula.ReportEnum.SubreportCursoPret
                atribuirSub(subReportCursoPret, report)
            Case Formula.ReportEnum.subreportDisciplinasOpc
                atribuirSub(subReportDisciplinasOpc, report)
            Case Formula.ReportEnum.SubreportDisciplinasSecExtra
                atribuirSub(subReportDisciplinasSecExtra, report)
            Case Formula.ReportEnum.SubRepSitMatricula
                atribuirSub(SubRepSitMatricula, report)
            Case Formula.ReportEnum.SubreportMudancaEscolaExtra
                atribuirSub(subReportMudancaEscolaExtra, report)
            Case Formula.ReportEnum.SubReportFreqFacultativa
                atribuirSub(subReportFreqFacultativa, report)
            Case Formula.ReportEnum.SubReportQuestionario
                atribuirSub(SubReportQuestionario, report)
            Case Formula.ReportEnum.SubReportOutrosDados
                atribuirSub(SubReportOutrosDados, report)
            Case Formula.ReportEnum.SubReportAutorizacaoSaidaExtra
                atribuirSub(SubReportAutorizacaoSaidaExtra, report)
        End Select
        If onNextPage Then
            ' The break is set on the footer that holds the questionnaire subreport, whichever
            ' section this call filled.
            Dim _gf As Telerik.Reporting.GroupFooterSection = CType(SubReportQuestionario.Parent, Telerik.Reporting.GroupFooterSection)
            If Not _gf Is Nothing Then
                _gf.PageBreak = Telerik.Reporting.PageBreak.Before
            End If
        End If
    End Sub
    Private Sub atribuirSub(ByRef subRpt As Telerik.Reporting.SubReport, rds As Telerik.Reporting.InstanceReportSource)
        subRpt.ReportSource = rds
        ' The containing section is shown as well, since a visible subreport inside a hidden
        ' section would not render.
        subRpt.Parent.Visible = True
        subRpt.Visible = True
    End Sub
End Class
End Namespace
