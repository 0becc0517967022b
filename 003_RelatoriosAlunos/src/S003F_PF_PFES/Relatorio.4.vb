' Telerik report that builds its designer layout, passes itself to Utils.SetDadosComuns, and
' reports on one Formula.
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.S003F_PF_PFES
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Me.InitializeComponent()
        ' Runs after InitializeComponent, so the designed components already exist when the report
        ' is passed on.
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(item As Formula)
        ' Binds the single Formula object itself as the data source, replacing any earlier one.
        DataSource = item
    End Sub
End Class
End Namespace
