' Carries five string fields and a Num_Alunos count; nothing here computes or checks them.
Imports System
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB023
Public Class Formula
    Public Property Escola As String
    Public Property Nivel As String
    Public Property Turma As String
    Public Property DT As String
    Public Property Curriculo As String
    ''' <summary>
    ''' As an Integer this starts at zero until set, while the string properties start as Nothing.
    ''' </summary>
    Public Property Num_Alunos As Integer
End Class
End Namespace
