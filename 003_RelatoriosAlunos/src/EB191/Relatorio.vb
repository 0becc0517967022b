' Builds a Telerik report that shows the shared school image as its central logo and binds to a
' sequence of flat records of the nested class. SetToReport supplies those records.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB191
Public Partial Class Relatorio
    Inherits Telerik.Reporting.Report

	Public Sub New()
		InitializeComponent()

        ' InitializeComponent creates the report's items, so the logo can only be set after it
        ' runs.
        pbLogoCentral.Value = DadosComuns.Escola.ImagemEscola
    End Sub


    Public Sub SetToReport(ByVal items As IEnumerable(Of Formula))
        ' The sequence is bound as given. Report fields resolve by Formula property name, so
        ' renaming a property breaks any expression that uses it.
        Me.DataSource = items
    End Sub

    Public Class Formula
        ''' <summary>
        ''' Foto holds raw image bytes, while every other field, including DataNascimento, is a
        ''' String.
        ''' </summary>
        Public Property Foto As [Byte]()
		Public Property Numero As String
		Public Property Nome As String
		Public Property DataNascimento As String
		Public Property Naturalidade As String
		Public Property Concelho As String
		Public Property NumeroDocIdent As String
		Public Property Tlf As String
		Public Property Tlmvl As String
		Public Property Morada As String
		Public Property Localidade As String
		Public Property CodPostal As String
		Public Property Email As String
		Public Property Pai_Nome As String
		Public Property Pai_Tlf As String
		Public Property Pai_Tlmvl As String
		Public Property Pai_Email As String
		Public Property Mae_Nome As String
		Public Property Mae_Tlf As String
		Public Property Mae_Tlmvl As String
		Public Property Mae_Email As String

    End Class


End Class
End Namespace
