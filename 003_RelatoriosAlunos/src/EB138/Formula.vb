' Carries five strings and two Date values, all set by callers after the empty constructor runs.
Namespace Relatorios.Alunos.EB138
Public Class Formula


#Region "Constructors"
Public Sub New()
End Sub 'New
#End Region

#Region "Properties"
Property Professor As String
Property Disciplina_Turma As String
Property PeriodoTempo As String
Property Turma As String
Property Nome As String
''' <summary>
''' Typed as Date while Construtor.Data is a String, so moving a value between them needs a
''' conversion.
''' </summary>
Property Data As Date
Property Hora As Date
#End Region
End Class
End Namespace
