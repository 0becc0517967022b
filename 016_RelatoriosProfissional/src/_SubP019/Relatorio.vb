Namespace _SubP019

''' <summary>
''' The subjects and modules of the P019 certificate, grouped by component; the parent report
''' hands it its rows as DataSource.
''' </summary>
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
