Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB137
    Public Class Formula

        Public Property Professor As String
        Public Property Disciplina_Turma As String
        Public Property PeriodoTempo As String
        Public Property Nome As String
        Public Property Data As DateTime
        Public Property Hora As DateTime

    End Class

End Namespace
