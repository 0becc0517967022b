Namespace Models
''' <summary>
''' One line of a textbook's stock ledger: a student's lending and return, or a direct stock
''' entry or exit, with the quantities in and out and their balance.
''' </summary>
Public Class InfoManuaisStock

    Public Property ID_ManualEscolarAnoLetivo As Integer
    Public Property IdCandidatura As Integer
    Public Property IdAluno As Integer
    Public Property NomeAlunoOuDescricao As String = ""
    Public Property Data As Date
    Public Property QtEntrada As Integer
    Public Property QtSaida As Integer
    Public Property Stock As Integer
    Public Property Devolucao As Date

    Public Sub New()
    End Sub

    Public Sub New(ID_ManualEscolarAnoLetivo As Integer, IdCandidatura As Integer, IdAluno As Integer, NomeAlunoOuDescricao As String,
                   Data As Date, QtEntrada As Integer, QtSaida As Integer, Stock As Integer, Devolucao As Date)
        Me.ID_ManualEscolarAnoLetivo = ID_ManualEscolarAnoLetivo
        Me.IdCandidatura = IdCandidatura
        Me.IdAluno = IdAluno
        Me.NomeAlunoOuDescricao = NomeAlunoOuDescricao
        Me.Data = Data
        Me.QtEntrada = QtEntrada
        Me.QtSaida = QtSaida
        Me.Stock = Stock
        Me.Devolucao = Devolucao
    End Sub

    ''' <summary>
    ''' A copy, so the ledger can book one record on two days with different quantities.
    ''' </summary>
    Public Sub New(outro As InfoManuaisStock)
        Me.New(outro.ID_ManualEscolarAnoLetivo, outro.IdCandidatura, outro.IdAluno, outro.NomeAlunoOuDescricao,
               outro.Data, outro.QtEntrada, outro.QtSaida, outro.Stock, outro.Devolucao)
    End Sub

End Class
End Namespace
