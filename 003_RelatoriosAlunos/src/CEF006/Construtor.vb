' Holds a report's school details, contact data, school and footer images, school year, class and
' identifier as plain settable properties with no logic or validation, so callers must fill every
' value themselves.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.CEF006
Public Class Construtor
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property DataXaY As String
    ''' <summary>
    ''' The auto-property keeps the assigned image reference, and the class never disposes it.
    ''' </summary>
    Public Property ImagemRodape As System.Drawing.Image
    Public Property IDRelatorio As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property ImagemEscola As System.Drawing.Image
    Public Property NomeEscola As String
End Class
End Namespace
