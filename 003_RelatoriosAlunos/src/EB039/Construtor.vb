' Holds the EB039 report settings: an identifier preset to "EB039", plus school, school year and
' class, all kept as strings.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos.EB039
Public Class Construtor
    Property IDRelatorio As String = "EB039"
    Property Escola As String
    Property AnoLetivo As String
    Property Turma As String
End Class
End Namespace
