' Fills subreport slots of a Telerik report, each with a questionnaire-style block built from a
' list of Formula rows. SetSubReportQuestionario builds a SubQuestionarios_Perguntas report from
' the rows and wraps it in an InstanceReportSource. It then picks a slot from the ReportEnum value
' and passes the source to atribuirSub, which binds it to that slot and shows the slot and its
' section. Slots that never receive rows keep the state InitializeComponent gave them.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia
Namespace Relatorios.Alunos
Partial Public Class EBBM00
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent so the shared data is applied to controls that already
        ' exist.
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetSubReportQuestionario(ByVal dados As List(Of Relatorios.Alunos.SubQuestionarios_Perguntas.Formula),
                                        ByVal SubReport As Formula.ReportEnum, _
                                        Optional ByVal onNextPage As Boolean = False)

        ' With no rows the slot is left untouched, so an empty block is never made visible.
        If dados.Count = 0 Then Exit Sub
        Dim irs As New Telerik.Reporting.InstanceReportSource()

        Dim rel As New Relatorios.Alunos.SubQuestionarios_Perguntas.Relatorio
        rel.SetToReport(dados, Relatorios.Alunos.SubQuestionarios_Perguntas.EStyle.normalStyle, False, False, True)
        irs.ReportDocument = rel

        ' An enum value with no matching Case assigns nothing, and the built report is dropped.
        Select Case SubReport
            Case EBBM00.Formula.ReportEnum.identificcao
                atribuirSub(SubRepID, irs)
            Case EBBM00.Formula.ReportEnum.ActividadesProfissionais
                atribuirSub(SubRepActDados, irs)
            Case EBBM00.Formula.ReportEnum.Pretendidas
                atribuirSub(subReportCursoPret, irs)
            Case EBBM00.Formula.ReportEnum.DisciplinasOpcionais
                atribuirSub(subReportDisciplinasOpc, irs)
            Case EBBM00.Formula.ReportEnum.AreaCurricularExtra
                atribuirSub(subReportDisciplinasSecExtra, irs)
            Case EBBM00.Formula.ReportEnum.SituacaoFinal
                atribuirSub(SubRepSitMatricula, irs)
            Case EBBM00.Formula.ReportEnum.MudancaEscola
                atribuirSub(subReportMudancaEscolaExtra, irs)
            Case EBBM00.Formula.ReportEnum.FrequenciaFacultativa
                atribuirSub(subReportFreqFacultativa, irs)
            Case EBBM00.Formula.ReportEnum.Questionarios
                atribuirSub(SubReportQuestionario, irs)
            Case EBBM00.Formula.ReportEnum.OutrosDados
                atribuirSub(SubReportOutrosDados, irs)
            Case EBBM00.Formula.ReportEnum.AutorizacaoSaidaExtra
                atribuirSub(SubReportAutorizacaoSaidaExtra, irs)
        End Select
        If onNextPage Then
            ' The break always goes on the section that holds SubReportQuestionario, whatever slot
            ' was filled. DirectCast throws if that parent is not a GroupFooterSection.
            Dim gs = DirectCast(Me.SubReportQuestionario.Parent, Telerik.Reporting.GroupFooterSection)
            If Not gs Is Nothing Then
                gs.PageBreak = Telerik.Reporting.PageBreak.Before
            End If
        End If
    End Sub
    Private Sub atribuirSub(ByRef subRpt As SubReport, ByVal rds As InstanceReportSource)
        subRpt.ReportSource = rds
        ' The parent section is shown as well, so that a hidden section does not keep the
        ' subreport out of the output.
        subRpt.Parent.Visible = True
        subRpt.Visible = True
    End Sub
End Class
End Namespace
