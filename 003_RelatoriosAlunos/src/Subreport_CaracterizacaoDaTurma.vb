' Sets up a report section whose title comes from the caller and whose page footer is filled from
' the plan data, then adds one nested table subreport per list entry. Each entry is wrapped in its
' own Group whose header section holds the subreport, so the tables are stacked in list order.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos
Partial Public Class Subreport_CaracterizacaoDaTurma

    Sub New(ByVal dados As EB205_PlanoTurma.Construtor, titulo As String)
        InitializeComponent()
        TextBox1.Value = titulo
        Utils.setFooterPlanoTurma(pageFooterSection1, dados)
    End Sub


    Sub setToSubTabelaCaracterizacaoDaTurma(ByVal dados As List(Of Subreport_TabelaCaracterizacaoDaTurma.Tabela))

        For Each ano As Subreport_TabelaCaracterizacaoDaTurma.Tabela In dados

            Dim subAno As New Subreport_TabelaCaracterizacaoDaTurma
            Dim SubsubReport As New SubReport

            ' The table is filled with this entry's data before it is wrapped in the SubReport
            ' item.
            subAno.setToReport(ano)
            Utils.SetSubReport(SubsubReport, subAno)
            Dim groupHead As New Group
            Dim groupHeadFoot = New GroupHeaderSection
            ' A fresh GUID gives each generated header section a distinct name across loop
            ' iterations.
            groupHeadFoot.Name = "groupHeaderSection" & Guid.NewGuid().ToString()

            groupHeadFoot.Items.Add(SubsubReport)

            groupHead.GroupHeader = groupHeadFoot
            Items.Add(groupHeadFoot)

            Groups.Add(groupHead)
        Next


    End Sub

End Class
End Namespace
