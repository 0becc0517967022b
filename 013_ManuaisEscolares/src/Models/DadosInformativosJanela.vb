' Bundles the context a window works in: program type, school and economic years, client IP,
' username, user-type and professional flags, and optional year-id and subject lists, all set by
' the constructor.
Namespace Models
Public Class DadosInformativosJanela

    Public Property Prog As Services.TipoPrograma
    Public Property AnoLetivo As Integer
    Public Property AnoEconomico As Integer
    Public Property AnoLetivoTexto As String
    Public Property IP As String
    Public Property Username As String
    Public Property TipoUtilizadorProgramaInovar As Boolean
    Public Property ListaIdsAnos As List(Of Integer)
    Public Property ListaDisciplinas As List(Of String)
    Public Property Profissional As Boolean

    ''' <summary>
    ''' Each argument is copied into the property of the same name; the year text, economic year and
    ''' both lists are optional, defaulting to an empty text, 0 and Nothing.
    ''' </summary>
    Public Sub New(Programa As Services.TipoPrograma, IP As String, Username As String, TipoUtilizadorProgramaInovar As Boolean, AnoLetivo As Integer, profissional As Boolean, Optional AnoLetivoTexto As String = "", Optional AnoEconomico As Integer = 0, Optional ListaIdsAnos As List(Of Integer) = Nothing, Optional ListaDisciplinas As List(Of String) = Nothing)
        Me.Prog = Programa
        Me.IP = IP
        Me.Username = Username
        Me.TipoUtilizadorProgramaInovar = TipoUtilizadorProgramaInovar
        Me.AnoLetivoTexto = AnoLetivoTexto
        Me.AnoLetivo = AnoLetivo
        Me.AnoEconomico = AnoEconomico
        Me.ListaIdsAnos = ListaIdsAnos
        Me.ListaDisciplinas = ListaDisciplinas
        Me.Profissional = profissional

        ' Only the ALUNOS program replaces omitted lists with empty ones, so its callers can
        ' enumerate them without null checks; for other programs an omitted list stays Nothing.
        If Me.Prog = Services.TipoPrograma.ALUNOS Then
            If Me.ListaIdsAnos Is Nothing Then Me.ListaIdsAnos = New List(Of Integer)
            If Me.ListaDisciplinas Is Nothing Then Me.ListaDisciplinas = New List(Of String)
        End If
    End Sub

End Class
End Namespace
