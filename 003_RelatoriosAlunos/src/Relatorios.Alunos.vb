Imports System.Data.SqlClient
Imports System.String
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
	Partial Public Class AN21
		Inherits Telerik.Reporting.Report

	End Class
End Namespace
