Namespace Relatorios.Alunos.RelatorioEB135b

Public Class Formula

    ''' <summary>
    ''' One row per pupil. The twelve grade columns and Media are plain strings, so nothing is
    ''' parsed or computed here. Media is not derived from the grades; whoever fills the row
    ''' supplies it.
    ''' </summary>
    Public Class DistribAvaliacoespDisciplinaTurma

        Public Property Aluno As String
        Public Property NotaDisc1 As String
        Public Property NotaDisc2 As String
        Public Property NotaDisc3 As String
        Public Property NotaDisc4 As String
        Public Property NotaDisc5 As String
        Public Property NotaDisc6 As String
        Public Property NotaDisc7 As String
        Public Property NotaDisc8 As String
        Public Property NotaDisc9 As String
        Public Property NotaDisc10 As String
        Public Property NotaDisc11 As String
        Public Property NotaDisc12 As String
        Public Property Media As String

    End Class

End Class

End Namespace
