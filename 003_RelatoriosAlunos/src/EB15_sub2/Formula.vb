' Holds string values for up to eight numbered slots, with the digit at the end of each property
' name tying it to one slot. Each slot has a year, school year, final result, order number and
' class, and each "Periodo n" region adds three period values, CE, CI, FI, FT and a final
' classification. Nothing here validates or converts the values: callers fill the setters and
' readers use the getters. The only computed member, aMaisDe4anos, depends only on the fifth year
' slot.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB15_sub2
Public Class Formula

#Region "Ano"

    ''' <summary>
    ''' The Ano, AnoEscolar and Turma properties start as empty strings, so reading an unfilled slot
    ''' gives "" rather than Nothing.
    ''' </summary>
    Public Property Ano1 As String = ""
    Public Property Ano2 As String = ""
    Public Property Ano3 As String = ""
    Public Property Ano4 As String = ""
    Public Property Ano5 As String = ""
    Public Property Ano6 As String = ""
    Public Property Ano7 As String = ""
    Public Property Ano8 As String = ""

#End Region

    ''' <summary>
    ''' The result ignores Ano6 to Ano8, so a later slot filled while Ano5 is empty or "--" still
    ''' yields False.
    ''' </summary>
    Public ReadOnly Property aMaisDe4anos As Boolean
        Get
            ' AndAlso short-circuits, so Trim runs only after NullOrEmpty returns False. For
            ' example, Ano5 = " -- " trims to "--" and gives False, while Ano5 = "5" gives True.
            ' The If(..., True, False) just returns the condition itself.
            Return If(Not Ano5.NullOrEmpty() AndAlso Ano5.Trim() <> "--", True, False)
        End Get
    End Property

#Region "Ano Escolar"
    Public Property AnoEscolar1 As String = ""
    Public Property AnoEscolar2 As String = ""
    Public Property AnoEscolar3 As String = ""
    Public Property AnoEscolar4 As String = ""
    Public Property AnoEscolar5 As String = ""
    Public Property AnoEscolar6 As String = ""
    Public Property AnoEscolar7 As String = ""
    Public Property AnoEscolar8 As String = ""
#End Region

#Region "Resultado final"
    ''' <summary>
    ''' Unlike the Ano, AnoEscolar and Turma properties, these and all later properties have no
    ''' initializer and stay Nothing until set, so readers must allow for Nothing.
    ''' </summary>
    Public Property ResultadoFinal1 As String
    Public Property ResultadoFinal2 As String
    Public Property ResultadoFinal3 As String
    Public Property ResultadoFinal4 As String
    Public Property ResultadoFinal5 As String
    Public Property ResultadoFinal6 As String
    Public Property ResultadoFinal7 As String
    Public Property ResultadoFinal8 As String
#End Region

#Region "Número de ordem"
    Public Property NumeroOrdem1 As String
    Public Property NumeroOrdem2 As String
    Public Property NumeroOrdem3 As String
    Public Property NumeroOrdem4 As String
    Public Property NumeroOrdem5 As String
    Public Property NumeroOrdem6 As String
    Public Property NumeroOrdem7 As String
    Public Property NumeroOrdem8 As String
#End Region

#Region "Turma"
    Public Property Turma1 As String = ""
    Public Property Turma2 As String = ""
    Public Property Turma3 As String = ""
    Public Property Turma4 As String = ""
    Public Property Turma5 As String = ""
    Public Property Turma6 As String = ""
    Public Property Turma7 As String = ""
    Public Property Turma8 As String = ""
#End Region

#Region "Ambito da Matema"

#Region "Periodo 1"
    ''' <summary>
    ''' Each "Periodo n" region repeats the same eight properties with suffix n. Keep the suffix
    ''' matching the region when adding or renaming one.
    ''' </summary>
    Public Property PrimeiroPeriodo1 As String
    Public Property SegundoPeriodo1 As String
    Public Property TerceiroPeriodo1 As String

    Public Property CE1 As String
    Public Property CI1 As String

    Public Property FI1 As String
    Public Property FT1 As String

    ''' <summary>
    ''' Disciplina has no numeric suffix and appears only once, so it holds a single value for the
    ''' whole object, not one per slot.
    ''' </summary>
    Public Property Disciplina As String
    ''' <summary>
    ''' ClassificacaoFinal puts an underscore before its slot digit, unlike every other numbered
    ''' property, so code that builds names from a slot number must account for it.
    ''' </summary>
    Public Property ClassificacaoFinal_1 As String
#End Region

#Region "Periodo 2"
    Public Property PrimeiroPeriodo2 As String
    Public Property SegundoPeriodo2 As String
    Public Property TerceiroPeriodo2 As String

    Public Property CE2 As String
    Public Property CI2 As String

    Public Property FI2 As String
    Public Property FT2 As String

    Public Property ClassificacaoFinal_2 As String
#End Region

#Region "Periodo 3"
    Public Property PrimeiroPeriodo3 As String
    Public Property SegundoPeriodo3 As String
    Public Property TerceiroPeriodo3 As String

    Public Property CE3 As String
    Public Property CI3 As String

    Public Property FI3 As String
    Public Property FT3 As String

    Public Property ClassificacaoFinal_3 As String
#End Region

#Region "Periodo 4"
    Public Property PrimeiroPeriodo4 As String
    Public Property SegundoPeriodo4 As String
    Public Property TerceiroPeriodo4 As String

    Public Property CE4 As String
    Public Property CI4 As String

    Public Property FI4 As String
    Public Property FT4 As String

    Public Property ClassificacaoFinal_4 As String
#End Region

#Region "Periodo 5"
    Public Property PrimeiroPeriodo5 As String
    Public Property SegundoPeriodo5 As String
    Public Property TerceiroPeriodo5 As String

    Public Property CE5 As String
    Public Property CI5 As String

    Public Property FI5 As String
    Public Property FT5 As String

    Public Property ClassificacaoFinal_5 As String
#End Region

#Region "Periodo 6"
    Public Property PrimeiroPeriodo6 As String
    Public Property SegundoPeriodo6 As String
    Public Property TerceiroPeriodo6 As String

    Public Property CE6 As String
    Public Property CI6 As String

    Public Property FI6 As String
    Public Property FT6 As String

    Public Property ClassificacaoFinal_6 As String
#End Region

#Region "Periodo 7"
    Public Property PrimeiroPeriodo7 As String
    Public Property SegundoPeriodo7 As String
    Public Property TerceiroPeriodo7 As String

    Public Property CE7 As String
    Public Property CI7 As String

    Public Property FI7 As String
    Public Property FT7 As String

    Public Property ClassificacaoFinal_7 As String
#End Region

#Region "Periodo 8"
    Public Property PrimeiroPeriodo8 As String
    Public Property SegundoPeriodo8 As String
    Public Property TerceiroPeriodo8 As String

    Public Property CE8 As String
    Public Property CI8 As String

    Public Property FI8 As String
    Public Property FT8 As String

    ''' <summary>
    ''' No member of this class reads any per-period property, so they are only read by outside
    ''' callers.
    ''' </summary>
    Public Property ClassificacaoFinal_8 As String
#End Region

#End Region

End Class
End Namespace
