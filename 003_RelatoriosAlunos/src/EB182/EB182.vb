' Holds plain data for the EB182 report. Construtor carries header text fields and stamps its ID
' as "EB182", while each Formula carries absence counts for one discipline and module. Formula
' also formats its list of day entries into display text.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB182
    Public Class Construtor
        Public Sub New()
            Me.IDRelatorio = "EB182"
        End Sub
        Property IDRelatorio As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property EncarregadoEdu As String
        Public Property Morada As String
        Public Property Localidade As String
        Public Property CodPostal As String
        Public Property DiretorTurma As String
        Public Property ConcelhoDataDiretor As String
        Public Property DiaSemanaHoraAt As String
        Public Property NumProcesso As String
        Public Property NomeAluno As String
        Public Property DataXaY As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class
    Public Class Formula
        Public Property Disciplina As String
        Public Property Disciplina_TotalFaltas As Integer
        Public Property Disciplina_FaltasInjustificadas As Integer
        Public Property Modulo As String
        Public Property Modulo_TotalFaltas As Integer
        Public Property Modulo_FaltasInjustificadas As Integer
        ''' <summary>
        ''' Joins the entries with " : " and starts a new line after every fourth, so six entries
        ''' "a" to "f" give "a : b : c : d", then a line break, then "e : f".
        ''' </summary>
        Public ReadOnly Property DiasFaltas As String
            Get
                ' An empty list returns Nothing rather than an empty string.
                Dim resultado As String = Nothing
                Dim contador As Integer = 0
                For Each dia In DiaFalta_tipofalta
                    ' The break is checked before appending, so a line never ends with a trailing
                    ' break.
                    If contador = 4 Then
                        resultado &= vbNewLine
                        contador = 0
                    End If
                    If contador = 0 Then
                        resultado &= dia
                    Else
                        resultado &= " : " & dia
                    End If
                    contador += 1
                Next
                Return resultado
            End Get
        End Property
        ''' <summary>
        ''' Initialized so DiasFaltas can loop without a null check.
        ''' </summary>
        Public Property DiaFalta_tipofalta As List(Of String) = New List(Of String)
    End Class
End Namespace
