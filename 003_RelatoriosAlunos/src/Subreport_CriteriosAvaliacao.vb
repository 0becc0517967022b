' Sets up a report section whose title comes from the caller and whose page footer is filled from
' the plan data, then adds one criteria table subreport per subject in the list. Each subject gets
' its own Group whose header section holds that table, so the tables appear in list order.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos
Partial Public Class Subreport_CriteriosAvaliacao

    Sub New(ByVal dados As EB205_PlanoTurma.Construtor, titulo As String)
        InitializeComponent()
        TextBox1.Value = titulo
        Utils.setFooterPlanoTurma(pageFooterSection1, dados)
    End Sub


    Sub SetToSubTabelaCriteriosAvaliacao(ByVal dados As List(Of EB208_CriteriosAvaliacao.Dados))

        For Each disciplina As EB208_CriteriosAvaliacao.Dados In dados

            Dim subcomponente As New Subreport_TabelaCriteriosAvaliacao
            Dim SubsubReport As New SubReport

            ' The table is populated with this subject's data before it is placed in the SubReport
            ' item.
            subcomponente.SetToReport(disciplina)
            Utils.SetSubReport(SubsubReport, subcomponente)
            Dim groupHead As New Group
            Dim groupHeadFoot = New GroupHeaderSection
            ' Appending a new GUID gives each header section created in the loop its own distinct
            ' name.
            groupHeadFoot.Name = "groupHeaderSection" & Guid.NewGuid().ToString()

            groupHeadFoot.Items.Add(SubsubReport)

            groupHead.GroupHeader = groupHeadFoot
            Items.Add(groupHeadFoot)

            Groups.Add(groupHead)
        Next


    End Sub

End Class
End Namespace
