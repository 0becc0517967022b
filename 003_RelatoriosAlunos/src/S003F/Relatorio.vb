' Declares part of a Telerik report class that holds text box controls and two legend strings of
' attendance and grade abbreviations. Each legend contains a {0} slot, so it must be formatted
' before it is shown.
Namespace Relatorios.Alunos.S003F
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods in this class bind these text boxes' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox663 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox664 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox665 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox666 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox667 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox668 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox669 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox670 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox671 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox672 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox673 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox674 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox675 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox676 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox677 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox678 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox679 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox680 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox681 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox682 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox683 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox684 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox685 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox687 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox688 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Fuller legend that adds CIF, AV and the SP, P, NP, A, NA and AE result codes. A
    ''' composite-format call puts its first argument at {0}, before AM. Literal braces added here
    ''' would need doubling, or formatting throws a FormatException.
    ''' </summary>
    Private Const legendaComCIF As String = "FJ - Faltas Justificadas; FI - Faltas Injustificadas; CF - Classificação Final; CIF - Classificação Interna Final; " & _
            "AV - Averbamento Disciplina; {0} AM - Anulou Matricula; TR - Transferido; MT - Mudou de Turma; EF - Excluido por Faltas; " & _
            "RF - Retido por Faltas; AS - Assistente; SP - Situação Pendente; P - Progride; NP - Não Progride; A - Aprovado; NA - Não Aprovado; AE - Admitido Exame;"

    ''' <summary>
    ''' Shorter legend that stops after AS. It keeps the {0} slot before AM, so both constants take
    ''' the same format argument.
    ''' </summary>
    Private Const legendaSemCIF As String = "FJ - Faltas Justificadas; FI - Faltas Injustificadas; CF - Classificação Final; {0} AM - Anulou Matricula; TR - Transferido; MT - Mudou de Turma; EF - Excluido por Faltas; " & _
        "RF - Retido por Faltas; AS - Assistente;"

End Class
End Namespace
