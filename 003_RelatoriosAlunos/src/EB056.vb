' Declares part of a Telerik report class, holding an HTML text box and a panel exposed with
' events, and a read-only configuration field.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports System.Collections.Generic

Namespace Relatorios.Alunos
Partial Public Class EB056
    Inherits Telerik.Reporting.Report

    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel

    ''' <summary>
    ''' This can be assigned only where it is declared or in a constructor of this class, and stays
    ''' Nothing if neither sets it.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace
