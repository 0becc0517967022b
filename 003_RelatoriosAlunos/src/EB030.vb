Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Styling

Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox252 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox253 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox254 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox255 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox256 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox257 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox258 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox259 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox260 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox261 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox262 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Esconde os repetentes se nenhum aluno da turma está repetente. Caso contrário, a semelhança do documento físico aparecem todos os alunos da turma (repetentes e não-repetentes)
    ''' com uma marquinha indicando a condição de repetente.
    ''' </summary>
    Private Property EscondeRepetente As Boolean

End Class
End Namespace
