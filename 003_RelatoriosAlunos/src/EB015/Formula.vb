' Holds the data for one student report as plain properties with no logic. Formula adds to what it
' inherits from Construtor two lists of nested records, a few header strings, and eight numbered
' pairs of FaltasDias and ResultadoFinal strings. Avaliacao and AvaliacaoAnual are the row types
' held by those two lists. Callers fill the properties and read them back, and no call order is
' imposed.
Namespace Relatorios.Alunos.EB015
''' <summary>
''' Declares only properties and nested types, so every value here is set and checked by the code
''' that uses it.
''' </summary>
Public Class Formula
    Inherits Construtor

    Public Property TipoDocID As String
    ''' <summary>
    ''' Both lists start empty rather than Nothing, so callers can Add at once. The setters are
    ''' public, though, so a caller can still replace either list or set it to Nothing.
    ''' </summary>
    Public Property Avaliacoes As List(Of Avaliacao) = New List(Of Avaliacao)
    Public Property AvaliacoesAnuais As List(Of AvaliacaoAnual) = New List(Of AvaliacaoAnual)
    ''' <summary>
    ''' TipoDocID and EstabelecimentoEnsino have no initializer and start as Nothing. Every other
    ''' string on Formula starts as "--" until it is set.
    ''' </summary>
    Public Property EstabelecimentoEnsino As String
    Public Property CargoServicosAdministrativos As String = "--"
    ''' <summary>
    ''' FaltasDias through FaltasDias8 form eight numbered slots, with the unsuffixed name as slot
    ''' 1. Each slot is a free string, so no number, range or format is enforced.
    ''' </summary>
    Public Property FaltasDias As String = "--"
    Public Property FaltasDias2 As String = "--"
    Public Property FaltasDias3 As String = "--"
    Public Property FaltasDias4 As String = "--"
    Public Property FaltasDias5 As String = "--"
    Public Property FaltasDias6 As String = "--"
    Public Property FaltasDias7 As String = "--"
    Public Property FaltasDias8 As String = "--"
    ''' <summary>
    ''' ResultadoFinal through ResultadoFinal8 use the same 1 to 8 suffix scheme as the FaltasDias
    ''' slots above.
    ''' </summary>
    Public Property ResultadoFinal As String = "--"
    Public Property ResultadoFinal2 As String = "--"
    Public Property ResultadoFinal3 As String = "--"
    Public Property ResultadoFinal4 As String = "--"
    Public Property ResultadoFinal5 As String = "--"
    Public Property ResultadoFinal6 As String = "--"
    Public Property ResultadoFinal7 As String = "--"
    Public Property ResultadoFinal8 As String = "--"

    ''' <summary>
    ''' Row type for Avaliacoes. None of its properties has an initializer, so an unset value is
    ''' Nothing, not "--" as on the other types here.
    ''' </summary>
    Public Class Avaliacao

        Public Property AnoEscolaridade As String
        Public Property AnoLectivo As String
        Public Property EstabelecimentoEnsino As String
        Public Property ProfessorFrequencia As String
        Public Property FaltasDadas As String
        Public Property ResultadoFinal As String
        Public Property DiretorEscola As String
    End Class

    ''' <summary>
    ''' Row type for AvaliacoesAnuais. Each row carries a Disciplina and eight numbered blocks of
    ''' ten fields: AnoEscolar, Ano, Turma, three period values, CE, CI, FT and FI. Block 1 has no
    ''' suffix, so block 3's turma is Turma3.
    ''' </summary>
    Public Class AvaliacaoAnual
        Public Property Disciplina As String = "--"
        Public Property AnoEscolar As String = "--"
        Public Property Ano As String = "--"
        Public Property Turma As String = "--"
        ''' <summary>
        ''' Period values are strings, so "--", numbers and any other text are all stored as given,
        ''' and nothing here parses them.
        ''' </summary>
        Public Property PrimeiroPeriodo As String = "--"
        Public Property SegundoPeriodo As String = "--"
        Public Property TerceiroPeriodo As String = "--"
        Public Property CE1 As String = "--"
        Public Property CI1 As String = "--"
        Public Property FT1 As String = "--"
        Public Property FI1 As String = "--"
        ''' <summary>
        ''' Block 2 starts here and repeats block 1's ten fields with suffix 2. Blocks 3 to 8 follow
        ''' the same pattern, each starting ten properties later.
        ''' </summary>
        Public Property AnoEscolar2 As String = "--"
        Public Property Ano2 As String = "--"
        Public Property Turma2 As String = "--"
        Public Property PrimeiroPeriodo2 As String = "--"
        Public Property SegundoPeriodo2 As String = "--"
        Public Property TerceiroPeriodo2 As String = "--"
        Public Property CE2 As String = "--"
        Public Property CI2 As String = "--"
        Public Property FT2 As String = "--"
        Public Property FI2 As String = "--"
        Public Property AnoEscolar3 As String = "--"
        Public Property Ano3 As String = "--"
        Public Property Turma3 As String = "--"
        Public Property PrimeiroPeriodo3 As String = "--"
        Public Property SegundoPeriodo3 As String = "--"
        Public Property TerceiroPeriodo3 As String = "--"
        Public Property CE3 As String = "--"
        Public Property CI3 As String = "--"
        Public Property FT3 As String = "--"
        Public Property FI3 As String = "--"
        Public Property AnoEscolar4 As String = "--"
        Public Property Ano4 As String = "--"
        Public Property Turma4 As String = "--"
        Public Property PrimeiroPeriodo4 As String = "--"
        Public Property SegundoPeriodo4 As String = "--"
        Public Property TerceiroPeriodo4 As String = "--"
        Public Property CE4 As String = "--"
        Public Property CI4 As String = "--"
        Public Property FT4 As String = "--"
        Public Property FI4 As String = "--"
        Public Property AnoEscolar5 As String = "--"
        Public Property Ano5 As String = "--"
        Public Property Turma5 As String = "--"
        Public Property PrimeiroPeriodo5 As String = "--"
        Public Property SegundoPeriodo5 As String = "--"
        Public Property TerceiroPeriodo5 As String = "--"
        Public Property CE5 As String = "--"
        Public Property CI5 As String = "--"
        Public Property FT5 As String = "--"
        Public Property FI5 As String = "--"
        Public Property AnoEscolar6 As String = "--"
        Public Property Ano6 As String = "--"
        Public Property Turma6 As String = "--"
        Public Property PrimeiroPeriodo6 As String = "--"
        Public Property SegundoPeriodo6 As String = "--"
        Public Property TerceiroPeriodo6 As String = "--"
        Public Property CE6 As String = "--"
        Public Property CI6 As String = "--"
        Public Property FT6 As String = "--"
        Public Property FI6 As String = "--"
        Public Property AnoEscolar7 As String = "--"
        Public Property Ano7 As String = "--"
        Public Property Turma7 As String = "--"
        Public Property PrimeiroPeriodo7 As String = "--"
        Public Property SegundoPeriodo7 As String = "--"
        Public Property TerceiroPeriodo7 As String = "--"
        Public Property CE7 As String = "--"
        Public Property CI7 As String = "--"
        Public Property FT7 As String = "--"
        Public Property FI7 As String = "--"
        ''' <summary>
        ''' Block 8 is the last. The blocks are fixed properties rather than a collection, so more
        ''' blocks would mean declaring more properties.
        ''' </summary>
        Public Property AnoEscolar8 As String = "--"
        Public Property Ano8 As String = "--"
        Public Property Turma8 As String = "--"
        Public Property PrimeiroPeriodo8 As String = "--"
        Public Property SegundoPeriodo8 As String = "--"
        Public Property TerceiroPeriodo8 As String = "--"
        Public Property CE8 As String = "--"
        Public Property CI8 As String = "--"
        Public Property FT8 As String = "--"
        Public Property FI8 As String = "--"
    End Class

End Class
End Namespace
