' Builds a Telerik report whose data source is set to one Formula object after construction.
Namespace Relatorios.Alunos.S003b_PFE_PFES
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' The report binds to the Formula passed in here.
        Me.DataSource = item
    End Sub
End Class
End Namespace
