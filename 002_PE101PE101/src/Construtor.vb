''' <summary>
''' Holds data as plain settable properties, with no logic or validation beyond one read-only image
''' taken from the application resources. Formula extends it and adds lists of Disciplina entries
''' (name, year, class, schedule) and Atividade entries (name, schedule).
''' </summary>
Public Class Construtor
    ReadOnly Property Tesoura As Drawing.Image
        Get
            Return My.Resources.tesoura
        End Get
    End Property
    Public Property ImagemEscola As Drawing.Image
    Public Property ArtigoCodTrabalho As String
    Public Property ClausulaArtigoCodTrabalho As String
    Public Property ProfessorAfaltar As String
    Public Property DiaAfaltar As String
    Public Property MotivoFalta As String
    Public Property DataAssinaturaProfessor As String

    ''' <summary>
    ''' These four flags are independent Booleans, so nothing here stops more than one from being
    ''' true at once.
    ''' </summary>
    Public Property JustificadasSperdaRetribuicao As Boolean
    Public Property JustificadasCperdaRetribuicao As Boolean
    Public Property Injustificadas As Boolean
    Public Property JustificadasAOservicoColegio As Boolean

    Public Property DataAssinaturaDiretorCiclo As String
    Public Property DataAssinaturaDiretorPedagogico As String
    Public Property DataAssinaturaSecretaria As String

End Class

Public Class Formula
    Inherits Construtor
    ''' <summary>
    ''' Both lists start empty, so callers can add entries at once without a null check.
    ''' </summary>
    Public Sub New()
        Disciplinas = New List(Of Disciplina)
        Atividades = New List(Of Atividade)
    End Sub

    Public Property Disciplinas As List(Of Disciplina)
    Public Property Atividades As List(Of Atividade)

    Public Class Disciplina
        Public Property Nome As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Horario As String
    End Class

    Public Class Atividade
        Public Property Nome As String
        Public Property Horario As String
    End Class
End Class
