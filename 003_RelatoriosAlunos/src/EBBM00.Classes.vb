' Builds a Telerik report whose subreport slots are filled on demand with questionnaire
' subreports. The constructor runs the designer setup and then applies shared settings through
' Utils.SetDadosComuns. SetSubReportQuestionario takes a list of formula rows and builds a
' questionnaire report from them. It then picks one slot by enum value and can push the
' questionnaire's footer section onto a new page. atribuirSub does the wiring for each slot, so
' callers should build the report before invoking the setter.
Namespace Relatorios.Alunos
Partial Public Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox150 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents Aluno As Telerik.Reporting.TextBox
    Private WithEvents txt_MoradaAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents txt_TelefoneAlunoAtualizacao As Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent must run first so the report items exist when SetDadosComuns receives
    ''' this report.
    ''' </summary>
    Public Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()
        ' Inclua quaisquer inicializações após a chamada InitializeComponent().
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetSubReportQuestionario(ByVal dados As List(Of SubQuestionarios_Perguntas.Formula), ByVal SubReport As Formula.ReportEnum, Optional ByVal onNextPage As Boolean = False)
        ' An empty list returns at once, so no slot is given a source or made visible by this
        ' call.
        If dados.Count = 0 Then
            Exit Sub
        Else
            ' An instance source hands the already filled report object to the subreport, not a
            ' type to create later.
            Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource
            Dim rptSubQ As New SubQuestionarios_Perguntas.Relatorio
            rptSubQ.SetToReport(dados, SubQuestionarios_Perguntas.EStyle.normalStyle, False, False, True)
            instanceReportSource.ReportDocument = rptSubQ
            ' Each listed enum value maps to exactly one slot. Any other value builds the report
            ' but attaches it nowhere.
            Select Case SubReport
                Case Formula.ReportEnum.EBB00DadosAluno : atribuirSub(SubRepID, instanceReportSource)
                Case Formula.ReportEnum.DadosAct : atribuirSub(SubRepActDados, instanceReportSource)
                Case Formula.ReportEnum.CursoPretend : atribuirSub(subReportCursoPret, instanceReportSource)
                Case Formula.ReportEnum.DisciplinasOption : atribuirSub(subReportDisciplinasOpc, instanceReportSource)
                Case Formula.ReportEnum.AtvExtra : atribuirSub(subReportDisciplinasSecExtra, instanceReportSource)
                Case Formula.ReportEnum.HistMatricula : atribuirSub(SubRepSitMatricula, instanceReportSource)
                Case Formula.ReportEnum.MudancaEstab : atribuirSub(subReportMudancaEscolaExtra, instanceReportSource)
                Case Formula.ReportEnum.DisFacultativas : atribuirSub(subReportFreqFacultativa, instanceReportSource)
                Case Formula.ReportEnum.Questionario : atribuirSub(SubReportQuestionario, instanceReportSource)
                Case Formula.ReportEnum.OutrosDados : atribuirSub(SubReportOutrosDados, instanceReportSource)
                Case Formula.ReportEnum.AutorizacaoSaidaExtracurricular : atribuirSub(SubReportAutorizacaoSaidaExtra, instanceReportSource)
            End Select
            ' The page break always targets the questionnaire slot's section, whichever slot was
            ' filled above. DirectCast raises an exception if that section is not a group footer.
            If onNextPage Then
                Dim grpsection = DirectCast(SubReportQuestionario.Parent, Telerik.Reporting.GroupFooterSection)
                If grpsection IsNot Nothing Then
                    grpsection.PageBreak = Telerik.Reporting.PageBreak.Before
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Assigning the source alone would not show anything if the slot or its enclosing section is
    ''' hidden, so both are switched on.
    ''' </summary>
    Private Sub atribuirSub(ByRef subRpt As Telerik.Reporting.SubReport, ByVal rds As Telerik.Reporting.InstanceReportSource)
        subRpt.ReportSource = rds
        subRpt.Parent.Visible = True
        subRpt.Visible = True
    End Sub
End Class
End Namespace
