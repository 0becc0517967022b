' Plain data holder for report EB109: string properties describe one meeting and ListaDados
' carries its numbered points as Dados items; nothing is computed here.
Namespace Relatorios.Alunos.EB109
Public Class Formula

#Region "Propriedades"
    Public Property IDRelatorio As String = "EB109"
    Public Property TipoConvocatoria As String
    Public Property Turma As String
    Public Property DataReuniao As String
    Public Property HorasReuniao As String
    Public Property Sala As String
    Public Property Freguesia As String
    Public Property DataPorExtenso As String
    Public Property CargoDireccao As String
    ''' <summary>
    ''' Starts as an empty list, so items can be added without a null check.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
#End Region

#Region "Classes"
    Public Class Dados
        Public Property NumeroPonto As String
        Public Property DescricaoPonto As String
    End Class
#End Region

End Class
End Namespace
