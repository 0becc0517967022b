Namespace Models
''' <summary>
''' A direct stock entry or exit of a textbook (RegistoManualEntradaSaida).
''' </summary>
Public Class RegEntradaSaidaMan

    Public Property Pk_RegistoManualEntradaSaida As Integer
    Public Property DataMovimento As Date
    Public Property Quantidade As Integer
    ''' <summary>
    ''' The kind of movement is kept as text. The constructor stores it and Quantidade as given,
    ''' with no check.
    ''' </summary>
    Public Property TipoMovimento As String
    Public Property ID_ManualEscolarAnoLetivo As Integer

    ''' <summary>
    ''' A plain holder: every property is set from its argument.
    ''' </summary>
    Public Sub New(Pk_RegistoManualEntradaSaida As Integer, DataMovimento As Date, Quantidade As Integer, TipoMovimento As String, ID_ManualEscolarAnoLetivo As Integer)
        Me.Pk_RegistoManualEntradaSaida = Pk_RegistoManualEntradaSaida
        Me.DataMovimento = DataMovimento
        Me.Quantidade = Quantidade
        Me.TipoMovimento = TipoMovimento
        Me.ID_ManualEscolarAnoLetivo = ID_ManualEscolarAnoLetivo
    End Sub

End Class
End Namespace
