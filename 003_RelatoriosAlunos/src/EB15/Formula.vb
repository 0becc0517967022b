' Holds values as plain strings across four numbered slots, plus one Disciplina value. Each slot
' has its own year, school year, final result, number, class, three period values, CE, CI, FI, FT
' and final classification. The class has no logic or validation: a caller fills the properties
' and another reads them, and any slot left unset stays Nothing.
Namespace Relatorios.Alunos.EB15
	Public Class Formula
        ''' <summary>
        ''' Properties ending in _1 to _4 and those ending in a bare digit 1 to 4 share the same
        ''' slot number.
        ''' </summary>
        Public Property Ano_1 As String
        Public Property Ano_2 As String
        Public Property Ano_3 As String
        Public Property Ano_4 As String
        Public Property AnoEscolar_1 As String
        Public Property AnoEscolar_2 As String
        Public Property AnoEscolar_3 As String
        Public Property AnoEscolar_4 As String
        Public Property ResultadoFinal_1 As String
        Public Property ResultadoFinal_2 As String
        Public Property ResultadoFinal_3 As String
        Public Property ResultadoFinal_4 As String
        Public Property Numero_1 As String
        Public Property Numero_2 As String
        Public Property Numero_3 As String
        Public Property Numero_4 As String
        Public Property Turma_1 As String
        Public Property Turma_2 As String
        Public Property Turma_3 As String
        Public Property Turma_4 As String
        Public Property PrimeiroPeriodo1 As String
        Public Property SegundoPeriodo1 As String
        Public Property TerceiroPeriodo1 As String
		Public Property CE1 As String
		Public Property CI1 As String
		Public Property FI1 As String
		Public Property FT1 As String
        ''' <summary>
        ''' Disciplina is the only property without a slot number, so one instance carries a single
        ''' value of it for all four slots.
        ''' </summary>
        Public Property Disciplina As String
        Public Property ClassificacaoFinal_1 As String
		Public Property PrimeiroPeriodo2 As String
		Public Property SegundoPeriodo2 As String
		Public Property TerceiroPeriodo2 As String
		Public Property CE2 As String
		Public Property CI2 As String
		Public Property FI2 As String
		Public Property FT2 As String
        Public Property ClassificacaoFinal_2 As String
		Public Property PrimeiroPeriodo3 As String
		Public Property SegundoPeriodo3 As String
		Public Property TerceiroPeriodo3 As String
		Public Property CE3 As String
		Public Property CI3 As String
		Public Property FI3 As String
		Public Property FT3 As String
        Public Property ClassificacaoFinal_3 As String
		Public Property PrimeiroPeriodo4 As String
		Public Property SegundoPeriodo4 As String
		Public Property TerceiroPeriodo4 As String
		Public Property CE4 As String
		Public Property CI4 As String
		Public Property FI4 As String
		Public Property FT4 As String
        ''' <summary>
        ''' Every property is a String, so grades are stored as text, and any parsing or formatting
        ''' is left to the code that fills or reads them.
        ''' </summary>
        Public Property ClassificacaoFinal_4 As String
    End Class
End Namespace
