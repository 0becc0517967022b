' Stores three string values that callers set after the empty constructor runs.
Namespace Relatorios.Alunos.EB138
Public Class Construtor 


#Region "Constructors"
Public Sub New()
End Sub 'New
#End Region
#Region "Properties"
Property IDRelatorio As String
Property Periodo As String
''' <summary>
''' Kept as a String, unlike the Date-typed Data property in Formula.
''' </summary>
Property Data As String

#End Region
End Class
End Namespace
