' Declares a Telerik report's jury panel, its text boxes and the fields it keeps as state.
Imports MilaLia.Reporting
Imports MilaLia.Core
Imports Telerik.Reporting.Drawing

Imports Relatorios

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaEquivalenciaFrequencia
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets code in this class use Handles clauses on these controls' events, and Friend
    ''' exposes them within the assembly.
    ''' </summary>
    Friend WithEvents pnlJuri As Telerik.Reporting.Panel
    Friend WithEvents lblLinhaJuri3 As Telerik.Reporting.TextBox
    Friend WithEvents lblLinhaJuri2 As Telerik.Reporting.TextBox
    Friend WithEvents lblLinhaJuri1 As Telerik.Reporting.TextBox
    Friend WithEvents lblJuri As Telerik.Reporting.TextBox
    Friend WithEvents lblObservacoes As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This report's placeholder, which SetCabecalhoDaTabela pairs with the String type.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Starts as False until some code assigns it.
    ''' </summary>
    Friend comSombreado As Boolean

    ''' <summary>
    ''' Private and Nothing until assigned.
    ''' </summary>
    Private Source As EB031_PautaEquivalenciaFrequencia.Formula

End Class

End Namespace
