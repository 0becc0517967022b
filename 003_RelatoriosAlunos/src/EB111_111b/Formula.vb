' Holds, as plain settable properties, the values a report is filled from, including two lists
' whose rows are the small nested classes below.
Namespace Relatorios.Alunos.EB111_111b
Public Class Formula

    Public Property NomeEscola As String
    Public Property AnoLetivo As String
    Public Property Periodo As String
    Public Property Turma As String
    Public Property NAta As String
    Public Property NomeCurso As String
    Public Property PresidenteEscola As String
    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so callers can Add rows straight away.
    ''' </summary>
    Public Property ListaMembrosConselhoTurma As New List(Of MembroCT)
    Public Property CargoDireccao As String
    ''' <summary>
    ''' The date is split into three strings, with no parsing or validation here.
    ''' </summary>
    Public Property DiadoMes As String
    Public Property Mes As String
    Public Property Ano As String
    ''' <summary>
    ''' Stays False unless a caller sets it.
    ''' </summary>
    Public Property EmduasPaginas As Boolean = False
    Public Property HoraAta As String
    Public Property Secretario As String
    Public Property ListaOT As New List(Of OrdemTrabalho)
    Public Property AssuntosTratados As String

    Public Class OrdemTrabalho
        Public Property NumeroPonto As String
        Public Property DescricaoPonto As String
    End Class

    Public Class MembroCT
        Public Property Disciplina As String
        Public Property Docente As String
    End Class

End Class
End Namespace
