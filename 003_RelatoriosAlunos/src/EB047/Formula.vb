' Carries values for the EB047 formulas, with no logic of its own: five percentages stored as
' Double, with the grades, thresholds, period and class year stored as strings.
Namespace Relatorios.Alunos.EB047
Public Class Formula
  ''' <summary>
  ''' Nothing here checks the range of these percentages.
  ''' </summary>
  Public Property PercentagemNota1 As Double
    Public Property PercentagemNota2 As Double
    Public Property PercentagemNota3 As Double
    Public Property PercentagemNota4 As Double
    Public Property PercentagemNota5 As Double

    Public Property Nota1 As String
    Public Property Nota2 As String
    Public Property Nota3 As String
    Public Property Nota4 As String
    Public Property Nota5 As String

    Public Property MenorOuIgual2 As String
    Public Property MenorOuIgual3 As String
    Public Property MaiorOuIgual3 As String

    Public Property Periodo As String
    Public Property AnoTurma As String

    ''' <summary>
    ''' Stays False unless the caller sets it.
    ''' </summary>
    Public Property PrimeiroCiclo As Boolean
End Class
End Namespace
