' Holds two settable string values, IDRelatorio and AnoLetivo, with no logic or validation.
Imports System.Data.SqlClient
Imports Milalia.Reporting.Model
Imports Milalia.Core

Namespace Relatorios.Alunos.EB023A
	Public Class Construtor

		Public Property IDRelatorio As String
		Public Property AnoLetivo As String

	End Class
End Namespace
