' Holds a single final result plus one Dados row per subject, each row storing hours, per-term
' values and closing columns as strings.
Namespace Relatorios.Alunos.AN09

Public Class Formula

    Public Property ResultadoFinal As String
    ''' <summary>
    ''' Initialised on construction, so callers can Add rows without a null check.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    Public Class Dados

        Public Property Disciplina As String
        Public Property HorasSemanais As String
        Public Property I_trim_Nota As String
        Public Property I_trim_Faltas_J As String
        Public Property I_trim_Faltas_I As String
        Public Property II_trim_Nota As String
        Public Property II_trim_Faltas_J As String
        Public Property II_trim_Faltas_I As String
        ''' <summary>
        ''' The third term stores CF where the first two terms store Nota.
        ''' </summary>
        Public Property III_trim_CF As String
        Public Property III_trim_Faltas_J As String
        Public Property III_trim_Faltas_I As String
        Public Property PG As String
        Public Property CFD As String
        Public Property Exame As String
        Public Property Observacao As String
        Public Property InformacaoComplementares As String

    End Class

End Class

End Namespace
