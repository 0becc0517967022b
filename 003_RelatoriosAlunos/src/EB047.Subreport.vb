Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports System.Collections.Generic
Imports MilaLia.Reporting
Namespace Relatorios.Alunos
    Partial Public Class Subreport_EB047

        Public Shared Function GetValue(source As Double) As String
            ' Exactly zero gives "-"; other values use the current culture's default format, so
            ' 2.5 may print as "2,5".
            Return If(source = 0, "-", source.ToString)
        End Function

        Public Sub SetToReport(item As List(Of EB047.Formula))
            Me.DataSource = item

        End Sub
    End Class

End Namespace
