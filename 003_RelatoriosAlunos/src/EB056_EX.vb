' Declares part of a Telerik report class that holds a panel, a text box and a Configuracao field.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core

Namespace Relatorios.Alunos
Partial Public Class EB056_EX
    Inherits Telerik.Reporting.Report

    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Being ReadOnly, this can be assigned only at declaration or in a constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace
