Namespace Relatorios.Alunos.PriveDex_Registo
''' <summary>
''' One occurrence record: the pupil, when and where it happened, who was involved and how it was
''' referred, as the layout's fields read them.
''' </summary>
Public Class Formula
    Public Property IDRelatorio As String
    Public Property NumeroRegisto As String
    Public Property AnoLetivo As String
    Public Property Periodo As String
    Public Property Turma As String
    Public Property AlunoNome As String
    Public Property AlunoProcesso As String
    Public Property AlunoFoto As Byte()
    Public Property Data As Date
    Public Property TempoLetivo As String
    Public Property Intervenientes As New List(Of Interveniente)
    Public Property EncaminhadoPorDocente As Boolean
    Public Property EncaminhamentoTipo As String
    Public Property EncaminhamentoDocente As String
    Public Property EncaminhamentoDisciplina As String
    Public Property EncaminhamentoDirecaoTipo As String
    Public Property EncaminhamentoDirecaoObs As String

    Public Class Interveniente
        Public Property Tipo As String
        Public Property Nome As String
    End Class
End Class
End Namespace
