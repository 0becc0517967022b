' Holds the values for a class schedule report, with two read-only properties that build display
' text from the others.
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos.EB188_AgendaTurma
Public Class Formula

    Public Property IDRelatorio As String = "EB135"
    Public Property Ano As String
    Public Property AnoTurma As String
    Public Property Mes As String
    Public Property Turma As String
    Public Property Data As Date
    Public ReadOnly Property DataRelatorio As String
        Get
            ' Formatted through the To_ddmmyyyy_ZeroPadded extension from the imported namespace.
            Return Data.To_ddmmyyyy_ZeroPadded
        End Get
    End Property
    Public Property Tempo As String
    Public Property Atividade As String
    Public Property Colorir As Boolean = False
    Public Property EntreDatas As Boolean = False
    Public Property Datas As String
    Public ReadOnly Property Agenda As String
        Get
            ' When EntreDatas is True, Datas is returned unchanged, since VB matches DATAS
            ' case-insensitively; otherwise Mes and Ano are joined as a dash, a space, Mes, a
            ' slash and Ano.
            If EntreDatas = True Then
                Return DATAS
            Else
                Return "- " & Mes & "/" & Ano
            End If
        End Get
    End Property
End Class
End Namespace
