Namespace Relatorios.Alunos.EB084
Partial Class Relatorio
	Inherits Telerik.Reporting.Report

End Class
End Namespace
