' Telerik report that runs shared setup when built and takes one Formula object as its data.
Namespace Relatorios.Alunos.S003L_PFE_PFES
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' The single item becomes the report's whole data source, replacing any earlier one.
        Me.DataSource = item

    End Sub
End Class
End Namespace
