Namespace Models
''' <summary>
''' A textbook lent to a student under a support application (ManualEscolarAluno), with the
''' class, grade and student of the application.
''' </summary>
Public Class ManuaisAlunos

    Public Property IdManualAluno As Integer
    Public Property NRegisto As Integer
    Public Property Data As Date
    Public Property Manual As Manual
    Public Property Turma As String
    Public Property IdEstado As Integer
    Public Property Valor As Double
    Public Property Subsidio As Boolean
    Public Property Devolucao As Date
    ''' <summary>
    ''' The support application under which the textbook was lent.
    ''' </summary>
    Public Property IdCandidatura As Integer
    ''' <summary>
    ''' The yearly entry (school, school year, grade) of the lent textbook, not the textbook's own
    ''' id.
    ''' </summary>
    Public Property FK_ManualEscolarAnoLetivo As Integer
    Public Property Bolsa As Boolean
    ''' <summary>
    ''' FK_Turma, FK_Ano and FK_Aluno are not set by the constructor; they stay 0 until assigned
    ''' after construction.
    ''' </summary>
    Public Property FK_Turma As Integer
    Public Property FK_Ano As Integer
    Public Property FK_Aluno As Integer

    ''' <summary>
    ''' Sets every property except the three FK_ ids below. Turma holds the class as text, while
    ''' FK_Turma holds its id.
    ''' </summary>
    Public Sub New(IdManualAluno As Integer, NRegisto As Integer, Data As Date, Manual As Manual, Turma As String, IdEstado As Integer,
                   Valor As Double, Subsidio As Boolean, Devolucao As Date, IdCandidatura As Integer, FK_ManualEscolarAnoLetivo As Integer, Bolsa As Boolean)
        Me.IdManualAluno = IdManualAluno
        Me.NRegisto = NRegisto
        Me.Data = Data
        Me.Manual = Manual
        Me.Turma = Turma
        Me.IdEstado = IdEstado
        Me.Valor = Valor
        Me.Subsidio = Subsidio
        Me.Devolucao = Devolucao
        Me.IdCandidatura = IdCandidatura
        Me.FK_ManualEscolarAnoLetivo = FK_ManualEscolarAnoLetivo
        Me.Bolsa = Bolsa
    End Sub

End Class
End Namespace
