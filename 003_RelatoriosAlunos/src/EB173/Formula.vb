' Holds, as settable auto-properties with no logic, the school, class, student, subject,
' assessment and attendance values for one student report, all as strings apart from the school
' image.
Namespace Relatorios.Alunos.EB173
Public Class Formula

    Public Property IDRelatorio As String
    Public Property NomeEscola As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    ''' <summary>
    ''' The only property not typed as String; it holds a Drawing.Image reference.
    ''' </summary>
    Public Property ImagemEscola As Drawing.Image

    Public Property Turma As String
    Public Property Periodo As String   '1º, 2º...
    Public Property AnoEscolar As String

    Public Property NomeAluno As String
    Public Property NumAluno As String
    Public Property AnoLetivo As String

    Public Property Disciplina As String

    ''' <summary>
    ''' These assessment values are plain strings, so no grade or number format is checked here.
    ''' </summary>
    Public Property CompConhecimento As String
    Public Property MeTrabalhos As String
    Public Property AutResponsabilidade As String
    Public Property Classificacao As String
    Public Property Empenho As String

    ''' <summary>
    ''' These counts are stored as text too, and nothing here validates them or relates them to
    ''' Limite_FI, so any comparison first needs them parsed.
    ''' </summary>
    Public Property A_Previstas As String
    Public Property A_Dadas As String
    Public Property A_Assistidas As String
    Public Property F_Injustificadas As String
    Public Property Limite_FI As String

    Public Property Comportamento As String

    Public Property Legenda As String
    Public Property Observacoes As String
End Class
End Namespace
