' Adds a profile, menu and submenu to the inherited school header data, each defaulting to
' "Standard".
Namespace Relatorios.Alunos.EB168_Perfis
Public Class Formula
    Inherits Construtor

    Public Property Perfil As String = "Standard"
    Public Property Menu As String = "Standard"
    Public Property SubMenu As String = "Standard"

    ''' <summary>
    ''' All four permission flags start False until a caller sets them.
    ''' </summary>
    Public Property Criar As Boolean
    Public Property Editar As Boolean
    Public Property Apagar As Boolean
    Public Property Leitura As Boolean

End Class
End Namespace
