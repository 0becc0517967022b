Namespace Models
''' <summary>
''' A state a lent textbook can be in (EstadoManual).
''' </summary>
Public Class EstadoManuais

    Public Property IdEstado As Integer
    Public Property Descricao As String
    Public Property Activo As Boolean

    Public Sub New(IdEstado As Integer, Descricao As String, Activo As Boolean)
        Me.IdEstado = IdEstado
        Me.Descricao = Descricao
        Me.Activo = Activo
    End Sub

End Class
End Namespace
