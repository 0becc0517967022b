' Holds the data for one student report as plain properties, with no logic of its own. The outer
' class carries document-level text plus eight numbered copies each of absence totals, unjustified
' absences and final results, while two nested classes describe the rows kept in its two lists.
' Every string property with an initializer starts as "--", so a slot the filling code never
' assigns still holds that text instead of Nothing. The numbered suffixes (none, then 2 to 8) line
' up between the outer totals and the per-row fields of AvaliacaoAnual, so code filling one slot
' must use the same suffix in both places.
Imports MilaLia.Core.Controles
Namespace Relatorios.Alunos.EB012__
Public Class Formula
    Inherits Construtor
    ''' <summary>
    ''' Unlike most strings here, this one has no initializer, so it is Nothing until assigned and
    ''' readers must allow for that.
    ''' </summary>
    Public Property TipoDocID As String
    ''' <summary>
    ''' Both lists are created when the object is built, so callers can Add rows straight away; an
    ''' empty list simply means there are no rows of that kind.
    ''' </summary>
    Public Property Avaliacoes As New List(Of Avaliacao)
    Public Property AvaliacoesAnuais As New List(Of AvaliacaoAnual)
    ''' <summary>
    ''' Also starts as Nothing. It is a separate value from the property of the same name on each
    ''' Avaliacao row, and neither is copied into the other here.
    ''' </summary>
    Public Property EstabelecimentoEnsino As String
    Public Property Transferencia As String = "--"
    Public Property Legenda As String = "--"
    Public Property Observacoes As String = "--"
    Public Property CargoServicosAdministrativos As String = "--"

    ''' <summary>
    ''' The first slot has no suffix and the others run 2 to 8. The counts are kept as text, so a
    ''' slot may hold "--" or any other string, and no numeric check is made.
    ''' </summary>
    Public Property TotalFaltas As String = "--"
    Public Property TotalFaltas2 As String = "--"
    Public Property TotalFaltas3 As String = "--"
    Public Property TotalFaltas4 As String = "--"
    Public Property TotalFaltas5 As String = "--"
    Public Property TotalFaltas6 As String = "--"
    Public Property TotalFaltas7 As String = "--"
    Public Property TotalFaltas8 As String = "--"

    Public Property Injustificadas As String = "--"
    Public Property Injustificadas2 As String = "--"
    Public Property Injustificadas3 As String = "--"
    Public Property Injustificadas4 As String = "--"
    Public Property Injustificadas5 As String = "--"
    Public Property Injustificadas6 As String = "--"
    Public Property Injustificadas7 As String = "--"
    Public Property Injustificadas8 As String = "--"

    Public Property ResultadoFinal As String = "--"
    Public Property ResultadoFinal2 As String = "--"
    Public Property ResultadoFinal3 As String = "--"
    Public Property ResultadoFinal4 As String = "--"
    Public Property ResultadoFinal5 As String = "--"
    Public Property ResultadoFinal6 As String = "--"
    Public Property ResultadoFinal7 As String = "--"
    Public Property ResultadoFinal8 As String = "--"

    ''' <summary>
    ''' None of these properties has an initializer, so every field of a new row is Nothing rather
    ''' than "--", unlike AvaliacaoAnual.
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
    ''' Each row carries one Disciplina and eight column groups of ten fields each. In the first
    ''' group, AnoEscolar through TerceiroPeriodo have no suffix while CE1, CI1, FT1 and FI1 do. So
    ''' group one is AnoEscolar, Turma, CE1, and group two is AnoEscolar2, Turma2, CE2.
    ''' </summary>
    Public Class AvaliacaoAnual
        Public Property Disciplina As String = "--"
        Public Property AnoEscolar As String = "--"
        Public Property Ano As String = "--"
        Public Property Turma As String = "--"
        Public Property PrimeiroPeriodo As String = "--"
        Public Property SegundoPeriodo As String = "--"
        Public Property TerceiroPeriodo As String = "--"
        Public Property CE1 As String = "--"
        Public Property CI1 As String = "--"
        Public Property FT1 As String = "--"
        Public Property FI1 As String = "--"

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
        ''' This is the last group. Supporting a ninth slot would mean adding properties both here
        ''' and to the outer totals, since nothing is indexed.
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
