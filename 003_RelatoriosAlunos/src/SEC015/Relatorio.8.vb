' Telerik report that shows the given report ID, default "SEC015", and binds to the Formula passed
' to SetToReport.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Compart

Namespace Relatorios.Alunos.SEC015
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Public Sub New(Optional ByVal IDRelatorio As String = "SEC015")
            InitializeComponent()
            ' Follows InitializeComponent so the designer controls already exist.
            Utils.SetDadosComuns(Me)
            txtIDRelatorio.Value = IDRelatorio
        End Sub

        Public Sub SetToReport(ByVal item As Formula)
            Me.DataSource = item
        End Sub

    End Class
End Namespace
