' Extends a Telerik report class and nests three plain property bags that carry its input: module
' names, header and signature text with visibility flags, and a data list with a row-style flag.
' None of the nested classes holds logic or validation, so every value comes from whoever fills
' the objects, and unset strings stay Nothing.
Partial Public Class P52
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds 34 independent string slots whose numbering starts at 3 and runs to 36, each left
    ''' Nothing until assigned.
    ''' </summary>
    Public Class NomeModulo
        Public Property Modulo3 As String
        Public Property Modulo4 As String
        Public Property Modulo5 As String
        Public Property Modulo6 As String
        Public Property Modulo7 As String
        Public Property Modulo8 As String
        Public Property Modulo9 As String
        Public Property Modulo10 As String
        Public Property Modulo11 As String
        Public Property Modulo12 As String
        Public Property Modulo13 As String
        Public Property Modulo14 As String
        Public Property Modulo15 As String
        Public Property Modulo16 As String
        Public Property Modulo17 As String
        Public Property Modulo18 As String
        Public Property Modulo19 As String
        Public Property Modulo20 As String
        Public Property Modulo21 As String
        Public Property Modulo22 As String
        Public Property Modulo23 As String
        Public Property Modulo24 As String
        Public Property Modulo25 As String
        Public Property Modulo26 As String
        Public Property Modulo27 As String
        Public Property Modulo28 As String
        Public Property Modulo29 As String
        Public Property Modulo30 As String
        Public Property Modulo31 As String
        Public Property Modulo32 As String
        Public Property Modulo33 As String
        Public Property Modulo34 As String
        Public Property Modulo35 As String
        Public Property Modulo36 As String
    End Class

    ''' <summary>
    ''' Groups the text fields and flags as one object, so callers set each property directly and
    ''' nothing checks for missing values.
    ''' </summary>
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property CargoDireccao As String
        Public Property NomeDireccao As String
        Public Property TituloDT As String
        Public Property NomeDT As String
        Public Property TituloSecretario As String
        Public Property NomeSecretario As String
        Public Property NomeTurma As String
        Public Property Periodo As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property TituloRelatorio As String
        Public Property LocalidadeEscola As String
        ''' <summary>
        ''' Like the two flags below, this defaults to False, so nothing is hidden unless a caller
        ''' sets it to True.
        ''' </summary>
        Public Property EscondeSecretario As Boolean
        Public Property EscondeDT As Boolean
        Public Property EscondeDiretor As Boolean
    End Class

    Partial Public Class Formula
        ''' <summary>
        ''' The New initializer runs at construction, so a fresh Formula starts with an empty list
        ''' rather than Nothing, though the public setter can still replace it.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        ''' <summary>
        ''' Defaults to False when never assigned.
        ''' </summary>
        Public Property ComLinhasIntercaladas As Boolean
    End Class

End Class
