' Telerik report that fills shared fields, shows its identifier, and displays text passed in
' later.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EB105
    Inherits Telerik.Reporting.Report
    Public Sub New(Optional IDRelatorio As String = "EB105")
        InitializeComponent()
        ' Needs InitializeComponent to run first, because that call creates the report's controls.
        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = IDRelatorio
    End Sub
    Public Sub SetToReport(item As String)
        txtTExto.Value = item
    End Sub
End Class
End Namespace
