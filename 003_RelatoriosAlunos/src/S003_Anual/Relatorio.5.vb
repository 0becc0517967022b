' Declares private WithEvents fields of the partial Telerik Relatorio report, so its code can
' handle the events of these controls through Handles clauses.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos.S003_Anual.Utils
Imports MilaLia.Reporting.Conversor
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

	''' <summary>
	''' Each field stays Nothing until something assigns it, so reading a property before then
	''' throws a NullReferenceException.
	''' </summary>
	Private WithEvents TextBox2 As Telerik.Reporting.TextBox
	Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
	Private WithEvents TextBox225 As Telerik.Reporting.TextBox
	Private WithEvents TextBox228 As Telerik.Reporting.TextBox
	Private WithEvents TextBox229 As Telerik.Reporting.TextBox
	Private WithEvents TextBox274 As Telerik.Reporting.TextBox
	Private WithEvents TextBox275 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The picture boxes, like the text boxes, are private, so only code in Relatorio can reach
    ''' them.
    ''' </summary>
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtTituloReport As Telerik.Reporting.TextBox
End Class
End Namespace
