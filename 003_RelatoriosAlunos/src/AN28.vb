' Declares part of a Telerik report class: its plain text boxes, an HTML text box, a read-only
' configuration and a Boolean flag.
Namespace Relatorios.Alunos
Partial Public Class AN28
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents txtLegenda As Telerik.Reporting.HtmlTextBox

    ''' <summary>
    ''' Being ReadOnly, this can only be assigned here or in a constructor of this class.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
    Private is3Trimestre As Boolean

#Region " Dependencies "


#End Region

#Region " Auto Generated "


#End Region

End Class
End Namespace
