' Declares a partial Telerik report class that holds two private fields: a Configuracao instance
' and a list of Source items.
Imports MilaLia.Core.Aplicacao
Imports MilaLia.Core.Aplicacao.Relatorios
Imports MilaLia.Reporting.Enumeracoes
Imports MilaLia.Reporting.Base
Imports MilaLia.Reporting.Util.CsvExporter
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB152_ComAverbamento : Inherits Telerik.Reporting.Report

#Region " Declarações "
    ''' <summary>
    ''' Fields declared with Dim inside a class are private, and both stay Nothing until something
    ''' assigns them.
    ''' </summary>
    Dim ReportConfig As Configuracao
    Dim MySource As List(Of Source)
#End Region

End Class
End Namespace
