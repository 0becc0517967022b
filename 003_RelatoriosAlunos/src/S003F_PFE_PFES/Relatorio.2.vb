' Telerik report that builds its layout, applies shared settings through Utils, and takes a
' Formula item as its data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S003F_PFE_PFES
'''<summary>
'''Summary description for Relatorio.
'''</summary>
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so it receives the fully built report.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub

End Class
End Namespace
