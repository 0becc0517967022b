Namespace Models
''' <summary>
''' Which support brackets (escalões A, B and the POPH ones) receive a textbook in a school year.
''' </summary>
Public Class DistribuicaoManualEscaloes

    Public Property IdDistribuicao As Integer
    Public Property Manual As Manual
    Public Property IDManual As Integer
    Public Property EscalaoA As Boolean
    Public Property EscalaoB As Boolean
    Public Property EscalaoPOPHA As Boolean
    Public Property EscalaoPOPHB As Boolean

    Public Sub New(IdDistribuicao As Integer, Manual As Manual, IDManual As Integer, EscalaoA As Boolean, EscalaoB As Boolean, EscalaoPOPHA As Boolean, EscalaoPOPHB As Boolean)
        Me.IdDistribuicao = IdDistribuicao
        Me.Manual = Manual
        Me.IDManual = IDManual
        Me.EscalaoA = EscalaoA
        Me.EscalaoB = EscalaoB
        Me.EscalaoPOPHA = EscalaoPOPHA
        Me.EscalaoPOPHB = EscalaoPOPHB
    End Sub

End Class
End Namespace
