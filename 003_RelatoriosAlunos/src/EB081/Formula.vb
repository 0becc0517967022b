' Holds the values for one report record as settable properties with no logic: shared text fields
' and a school image, then paired fields ending in 1 and 2.
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting
Imports System.Drawing
Imports MilaLia.Core.Services
Imports MilaLia.Core.Enum
Imports MilaLia.Reporting.DataControllers


Namespace Relatorios.Alunos.EB081

    Public Class Formula

        ''' <summary>
        ''' Years and the date are plain strings, kept as given with no parsing or checks.
        ''' </summary>
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Data As String
        Public Property Escola As String
        Public Property Localidade As String
        Public Property Turma As String
        Public Property ImagemEscola As System.Drawing.Image
        ''' <summary>
        ''' Properties ending in 1 form the first entry and those ending in 2 the second, so edits
        ''' to one set should be mirrored in the other.
        ''' </summary>
        Public Property Foto1 As System.Drawing.Image
        Public Property Foto2 As System.Drawing.Image
        Public Property Autorizacao1 As String
        Public Property Autorizacao2 As String
        Public Property Num_Processo1 As String
        Public Property Num_Processo2 As String
        Public Property Turma1 As String
        Public Property Turma2 As String
        Public Property NomeAluno1 As String
        Public Property NomeAluno2 As String


    End Class

End Namespace
