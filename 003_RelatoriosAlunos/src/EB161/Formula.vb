' Plain data holder of seven independently settable String properties, with no validation,
' defaults or logic; unset properties stay Nothing.
Namespace Relatorios.Alunos.EB161
Public Class Formula
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property Escola As String
    Public Property PrimeiroPeriodo As String
    Public Property SegundoPeriodo As String
    Public Property TerceiroPeriodo As String
End Class
End Namespace
