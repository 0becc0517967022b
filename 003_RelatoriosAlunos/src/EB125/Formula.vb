' Holds a set of string values for one report, with its identifier preset; the class only stores
' values and runs no logic.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB125
Public Class Formula

    ''' <summary>
    ''' Defaults to "EB125", while every other property stays Nothing until a caller assigns it.
    ''' </summary>
    Public Property IDRelatorio As String = "EB125"
    Public Property Ano As String
    Public Property NProcesso As String
    Public Property Turma As String
    Public Property Aluno As String
    Public Property Disciplina As String
    Public Property Grupo As String
    Public Property Inicio As String
    Public Property Termo As String
    Public Property TDados As String
    Public Property TFaltas As String

End Class
End Namespace
