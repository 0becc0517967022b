' Holds report data as plain text properties: one class for a student's course, school and average
' details, another for one subject's grades by year, exam and final mark.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Expressions
Imports Relatorios.Alunos
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.SEC013

Public Class Construtor

    Public Property AnoConclusao As String
    Public Property AnoLetivo As String
    Public Property ConcelhoEscola As String
    Public Property DataDiploma As String
    Public Property MediaAcessoEnsinoSuperior As String
    Public Property MediaFinalCurso As String
    Public Property NomeAluno As String
    Public Property NomeCurso As String
    Public Property NProcesso As String
    Public Property Turma As String
    ''' <summary>
    ''' Preset to the report code at construction; callers can still overwrite it.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC013"

End Class

''' <summary>
''' The properties are strings, so no numeric checks apply here.
''' </summary>
Public Class Formula

    Public Property Disciplina As String
    Public Property Nota10ano As String
    Public Property Nota11ano As String
    Public Property Nota12ano As String
    Public Property NotaExame As String
    Public Property NotaFinal As String

End Class

End Namespace
