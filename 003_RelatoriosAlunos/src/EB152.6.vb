' Declares, inside the report class EB152 built on Telerik Reporting, a nested Formula type that
' holds data and has no logic: 43 auto-implemented String properties, Campo3 to Campo45, and 25
' Boolean properties, ENota3 to ENota27. EB152 and Formula are both Partial, so other declarations
' of them can add members and set or read these values. Nothing in this part reads or writes the
' properties.
Imports Telerik.Reporting

Namespace Relatorios.Alunos

Partial Public Class EB152
    Inherits Report
#Region "Formula"
    Partial Public Class Formula
        ''' <summary>
        ''' Both groups start numbering at 3, so there is no Campo1, Campo2, ENota1 or ENota2. Each
        ''' Campo property holds Nothing until it is assigned, not an empty string.
        ''' </summary>
        Public Property Campo3 As String

        Public Property Campo4 As String

        Public Property Campo5 As String

        Public Property Campo6 As String

        Public Property Campo7 As String

        Public Property Campo8 As String

        Public Property Campo9 As String

        Public Property Campo10 As String

        Public Property Campo11 As String

        ''' <summary>
        ''' The Campo properties continue past 27 up to Campo45, but the Boolean group stops at
        ''' ENota27. Campo28 to Campo45 therefore have no ENota property with the same number.
        ''' </summary>
        Public Property Campo12 As String

        Public Property Campo13 As String

        Public Property Campo14 As String

        Public Property Campo15 As String

        Public Property Campo16 As String

        Public Property Campo17 As String

        Public Property Campo18 As String

        Public Property Campo19 As String

        Public Property Campo20 As String

        Public Property Campo21 As String

        Public Property Campo22 As String

        Public Property Campo23 As String

        Public Property Campo24 As String

        Public Property Campo25 As String

        Public Property Campo26 As String

        Public Property Campo27 As String

        Public Property Campo28 As String

        Public Property Campo29 As String

        Public Property Campo30 As String

        Public Property Campo31 As String

        Public Property Campo32 As String

        Public Property Campo33 As String

        Public Property Campo34 As String

        Public Property Campo35 As String

        Public Property Campo36 As String

        Public Property Campo37 As String

        Public Property Campo38 As String

        Public Property Campo39 As String

        Public Property Campo40 As String

        Public Property Campo41 As String

        Public Property Campo42 As String

        Public Property Campo43 As String

        Public Property Campo44 As String

        Public Property Campo45 As String

        ''' <summary>
        ''' Each ENota flag starts as False when a Formula is created. A flag that was never set
        ''' reads the same as one that was set to False.
        ''' </summary>
        Public Property ENota3 As Boolean

        Public Property ENota4 As Boolean

        Public Property ENota5 As Boolean

        Public Property ENota6 As Boolean

        Public Property ENota7 As Boolean

        Public Property ENota8 As Boolean

        Public Property ENota9 As Boolean

        Public Property ENota10 As Boolean

        Public Property ENota11 As Boolean

        Public Property ENota12 As Boolean

        Public Property ENota13 As Boolean

        Public Property ENota14 As Boolean

        Public Property ENota15 As Boolean

        Public Property ENota16 As Boolean

        Public Property ENota17 As Boolean

        Public Property ENota18 As Boolean

        Public Property ENota19 As Boolean

        Public Property ENota20 As Boolean

        Public Property ENota21 As Boolean

        Public Property ENota22 As Boolean

        Public Property ENota23 As Boolean

        Public Property ENota24 As Boolean

        Public Property ENota25 As Boolean

        Public Property ENota26 As Boolean

        ''' <summary>
        ''' ENota27 is the last Boolean property. To add a higher-numbered flag, declare it here or
        ''' in another Partial part of Formula.
        ''' </summary>
        Public Property ENota27 As Boolean

    End Class
#End Region
End Class
End Namespace
