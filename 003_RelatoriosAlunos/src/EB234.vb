' Declares part of a Telerik report class: two text boxes and a panel, declared WithEvents so
' Handles clauses in this class can attach to their events, plus a configuration field.
Imports Telerik.Reporting.Drawing
Imports Relatorios.Common.Services.Models.Profissional.Alunos.Dados
Imports Telerik.Reporting
Imports Relatorios.Profissional.Models.Alunos
Imports MilaLia.Reporting.Commons
Imports MilaLia.Reporting.Language
Imports Relatorios.Common.Services.Models.Profissional.Alunos
Imports MilaLia.Core.Enum


Namespace Relatorios.Alunos
Partial Public Class EB234
    Inherits Telerik.Reporting.Report

    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents panelLegenda As Telerik.Reporting.Panel

    ''' <summary>
    ''' Being ReadOnly, this field can be assigned only in a constructor or initializer of this
    ''' class.
    ''' </summary>
    Private ReadOnly ReportConfigs As EB234.Configuracao

End Class
End Namespace
