' Extends a Telerik Reporting report with data holders and a list of report variants. The nested
' Formula.Dados class stores twelve string values, Campo37 through Campo48, each in its own
' backing field. It also gives each index from 36 to 48 a read-only ComFaltaCampo flag. These
' flags are not stored in Dados: each one is read from the Cabecalho member with the same number
' every time it is requested. Sourcee groups one Formula and one Cabecalho so they can travel to
' the report together, and TipoRelatorio assigns each report variant a fixed integer code.
Partial Public Class P14
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Partial Public Class Dados
            ''' <summary>
            ''' Backing fields for Campo37 through Campo48. Each one holds Nothing until its setter
            ''' runs, and the setters store the value as given, with no trimming or checks.
            ''' </summary>
            Private _Campo37 As String
            Private _Campo38 As String
            Private _Campo39 As String
            Private _Campo40 As String
            Private _Campo41 As String
            Private _Campo42 As String
            Private _Campo43 As String
            Private _Campo44 As String
            Private _Campo45 As String
            Private _Campo46 As String
            Private _Campo47 As String
            Private _Campo48 As String

            ''' <summary>
            ''' Computed on each read instead of cached, so a change to the Cabecalho flag after the
            ''' data is filled shows up at once. There is no setter, so the flag can only change
            ''' through Cabecalho.
            ''' </summary>
            Public ReadOnly Property ComFaltaCampo36 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota36
                End Get
            End Property
            ''' <summary>
            ''' Simple pass-through property: the getter returns exactly what the setter last
            ''' stored, so a value that was never set reads back as Nothing, not an empty string.
            ''' Campo38 through Campo48 below follow the same pattern.
            ''' </summary>
            Public Property Campo37 As String
                Get
                    Return _Campo37
                End Get
                Set(value As String)
                    _Campo37 = value
                End Set
            End Property
            ''' <summary>
            ''' Each ComFaltaCampoN reads ComFaltaNotaN with the same number, for example
            ''' ComFaltaCampo37 reads ComFaltaNota37. When adding an index, keep the numbers in both
            ''' names matched, or the flag will report on the wrong column.
            ''' </summary>
            Public ReadOnly Property ComFaltaCampo37 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota37
                End Get
            End Property
            Public Property Campo38 As String
                Get
                    Return _Campo38
                End Get
                Set(value As String)
                    _Campo38 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo38 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota38
                End Get
            End Property
            Public Property Campo39 As String
                Get
                    Return _Campo39
                End Get
                Set(value As String)
                    _Campo39 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo39 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota39
                End Get
            End Property
            Public Property Campo40 As String
                Get
                    Return _Campo40
                End Get
                Set(value As String)
                    _Campo40 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo40 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota40
                End Get
            End Property
            Public Property Campo41 As String
                Get
                    Return _Campo41
                End Get
                Set(value As String)
                    _Campo41 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo41 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota41
                End Get
            End Property
            Public Property Campo42 As String
                Get
                    Return _Campo42
                End Get
                Set(value As String)
                    _Campo42 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo42 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota42
                End Get
            End Property
            Public Property Campo43 As String
                Get
                    Return _Campo43
                End Get
                Set(value As String)
                    _Campo43 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo43 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota43
                End Get
            End Property
            Public Property Campo44 As String
                Get
                    Return _Campo44
                End Get
                Set(value As String)
                    _Campo44 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo44 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota44
                End Get
            End Property
            Public Property Campo45 As String
                Get
                    Return _Campo45
                End Get
                Set(value As String)
                    _Campo45 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo45 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota45
                End Get
            End Property
            Public Property Campo46 As String
                Get
                    Return _Campo46
                End Get
                Set(value As String)
                    _Campo46 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo46 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota46
                End Get
            End Property
            Public Property Campo47 As String
                Get
                    Return _Campo47
                End Get
                Set(value As String)
                    _Campo47 = value
                End Set
            End Property
            Public ReadOnly Property ComFaltaCampo47 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota47
                End Get
            End Property
            Public Property Campo48 As String
                Get
                    Return _Campo48
                End Get
                Set(value As String)
                    _Campo48 = value
                End Set
            End Property
            ''' <summary>
            ''' Last flag in the series, which ends at 48 to match Campo48.
            ''' </summary>
            Public ReadOnly Property ComFaltaCampo48 As Boolean
                Get
                    Return Cabecalho.ComFaltaNota48
                End Get
            End Property
        End Class


    End Class

    ''' <summary>
    ''' Pairs the formula data with its header. Both properties use As New, so each Sourcee starts
    ''' with its own new Formula and Cabecalho instead of Nothing. Assigning a different object to
    ''' one of them does not change the other.
    ''' </summary>
    Public Class Sourcee
        Public Property Formula As New P14.Formula
        Public Property Cabecalho As New P14.Cabecalho
    End Class

    ''' <summary>
    ''' Every member has an explicit value, so adding a member does not renumber the existing ones.
    ''' Integer codes that were already stored or passed around keep their meaning as long as the
    ''' existing values stay unchanged.
    ''' </summary>
    Public Enum TipoRelatorio As Integer
        P14 = 0
        ''' <summary>
        ''' Early base layouts each have an _Averbamentos variant one number higher, for example
        ''' P14b = 2 and P14b_Averbamentos = 3. P14e (8) has no such variant, so P14f starts at 9
        ''' and the even-base pattern stops there.
        ''' </summary>
        P14_Averbamentos = 1
        P14b = 2
        P14b_Averbamentos = 3
        P14c = 4
        P14c_Averbamentos = 5
        P14d = 6
        P14d_Averbamentos = 7
        P14e = 8
        P14f = 9
        P14f_Averbamentos = 10
        P14_Propostas = 11
        ''' <summary>
        ''' Codes 12 to 19 form two blocks of four in the same order (Periodo, PeriodoAno, Inteiro,
        ''' InteiroAno), and the second block carries the EMR suffix. The IF block at 20 and 21 has
        ''' only the two Periodo forms.
        ''' </summary>
        PeriodoDisciplina = 12
        PeriodoAnoDisciplina = 13
        InteiroDisciplina = 14
        InteiroAnoDisciplina = 15
        PeriodoDisciplinaEMR = 16
        PeriodoAnoDisciplinaEMR = 17
        InteiroDisciplinaEMR = 18
        InteiroAnoDisciplinaEMR = 19
        PeriodoDisciplinaIF = 20
        PeriodoAnoDisciplinaIF = 21
        PropostaAula = 22
        PropostasAvaliacao = 23
    End Enum
End Class
