' Holds every value one student report needs. Almost all of them are strings, so numbers and dates
' are kept already formatted. Per-subject results go in the nested Avaliacao list. The class has
' no logic; callers fill its properties and read them back. Nothing here checks that related
' fields match each other.
Option Explicit On
Option Strict On

Namespace Relatorios.Alunos.AN25

    ''' <summary>
    ''' Área de definições de variáveis que serão carregadas com valores da BD
    ''' </summary>
    Public Class Formula

#Region "Properties"

        Public Property IDRelatorio As String
        Public Property NomeAluno As String
        Public Property DataNascimento As String
        Public Property Comuna As String
        Public Property Municipio As String
        Public Property Provincia As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property EncarregadoEducacao As String
        Public Property ResidenciaEncarregadoEducacao As String
        Public Property AnoLetivo As String
        Public Property Numero As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Observacoes As String
        ''' <summary>
        ''' Starts as an empty list, so callers can add one Avaliacao per subject without creating
        ''' the list first.
        ''' </summary>
        Public Property Avaliacoes As New List(Of Avaliacao)
        Public Property Media As String
        Public Property MEdiaExtenso As String
        Public Property Local As String
        Public Property Data As String
        Public Property ProvinciaEscola As String
        Public Property NomeEscola As String
        Public Property Legenda As String
        ''' <summary>
        ''' Defaults to a row of underscores instead of Nothing, so this field has printable text
        ''' when no term number is assigned.
        ''' </summary>
        Public Property NUMEROTERMO As String = "________"

        ''' <summary>
        ''' Each score is a String with a separate Boolean Negativa flag, and nothing here derives
        ''' the flag from the score, so whoever fills the object must keep each pair consistent.
        ''' </summary>
        Public Class Avaliacao
            Public Property Disciplina As String
            'Criterio de Transição 1
            Public Property CT1Notas As String
            Public Property CT1Negativa As Boolean
            Public Property CT1Faltas As String
            'Criterio de Transição 2
            Public Property CT2Notas As String
            Public Property CT2Negativa As Boolean
            Public Property CT2Faltas As String
            'Criterio de Transição 3
            Public Property CT3Notas As String
            Public Property CT3Negativa As Boolean
            Public Property CT3Faltas As String
            ''Criterio de Acesso Passivel de Recorso
            Public Property CAP As String
            Public Property CAPNegativa As Boolean
            'Exame de Conclsão do Ensino Primário
            Public Property CPE As String
            Public Property CPENegativa As Boolean
            'Classifcação Final
            Public Property CF As String
            Public Property CFNegativa As Boolean
        End Class

#End Region
    End Class

End Namespace
