' Holds the IDRelatorio and AnoLetivo strings as settable properties, with no validation or
' defaults.
Imports System
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB023
Public Class Construtor
    Public Property IDRelatorio As String
    Public Property AnoLetivo As String

End Class
End Namespace
