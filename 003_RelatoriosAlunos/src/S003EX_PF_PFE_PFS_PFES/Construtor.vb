' Holds one student report's settings as plain properties with no logic, to be filled in by a
' caller before use.
Namespace Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES
Public Class Construtor
    ''' <summary>
    ''' Defaults to "S003_EX" but can be overwritten by a caller.
    ''' </summary>
    Public Property IDRelatorio As String = "S003_EX"

    Public Property Alienas As String
    Public Property TituloDocente As String
    Public Property DTNome As String
    Public Property TituloSecretario As String
    Public Property Secretario As String

    Public Property NomeOrgaoGestao As String
    Public Property OrgaoGestao As String
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String

    Public Property AverbamentosDescricao As String

    ''' <summary>
    ''' If never set, both flags start False.
    ''' </summary>
    Public Property SemFaltas As Boolean
    Public Property ComSombreado As Boolean

    ''' <summary>
    ''' All four hide flags default to False, so each item shows unless a caller sets it True.
    ''' </summary>
    Public Property EscondeData As Boolean = False
    Public Property EscondeDiretor As Boolean = False
    Public Property EscondeDT As Boolean = False
    Public Property EscondeSecretario As Boolean = False
End Class
End Namespace
