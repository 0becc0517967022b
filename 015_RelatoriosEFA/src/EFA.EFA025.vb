' Holds the data objects that an EFA025 report, which extends Telerik.Reporting.Report, is built
' from. A Formula object is the root: it has a list of Dados rows, a list of Assinatura entries
' and three single string values. Each Dados row inherits the Modulo16 to Modulo48 strings from
' Cabecalho, so one row carries both its header texts and its own fields. All values are plain
' strings, with no conversion or checks.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class EFA025
    Inherits Telerik.Reporting.Report

    Partial Public Class Cabecalho

        ''' <summary>
        ''' There are 33 Modulo properties, numbered 16 to 48 inclusive. This is the same range as
        ''' Campo16 to Campo48 in Dados, so for any N from 16 to 48 a row has both ModuloN and
        ''' CampoN. Like every string here, each stays Nothing until it is assigned.
        ''' </summary>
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
        Public Property Modulo37 As String
        Public Property Modulo38 As String
        Public Property Modulo39 As String
        Public Property Modulo40 As String
        Public Property Modulo41 As String
        Public Property Modulo42 As String
        Public Property Modulo43 As String
        Public Property Modulo44 As String
        Public Property Modulo45 As String
        Public Property Modulo46 As String
        Public Property Modulo47 As String
        Public Property Modulo48 As String
    End Class

    ''' <summary>
    ''' Root object of the report data, holding the rows together with the values that appear once
    ''' per report.
    ''' </summary>
    Public Class Formula

        ''' <summary>
        ''' The "As New" initializer creates an empty list when a Formula is constructed. Callers
        ''' can add rows straight away without a null check, unless something later sets the
        ''' property to Nothing.
        ''' </summary>
        Public Property ListaDados() As New List(Of Dados)
        ''' <summary>
        ''' Also starts as an empty list. Each entry wraps a single string, so the signature data is
        ''' a sequence of objects and not a list of bare strings.
        ''' </summary>
        Public Property Assinaturas() As New List(Of Assinatura)
        ''' <summary>
        ''' These three strings are single values, not per-row data, and have no default, so they
        ''' stay Nothing until set.
        ''' </summary>
        Public Property Mediador() As String
        Public Property DataProfessor() As String
        Public Property DataMediador() As String

        Public Class Assinatura
            Public Property Assinatura As String
        End Class

        ''' <summary>
        ''' Because Dados inherits Cabecalho, each row exposes the 33 Modulo properties as well as
        ''' its own properties.
        ''' </summary>
        Public Class Dados
            Inherits EFA025.Cabecalho

            Public Property NumProcesso() As String
            Public Property Nome() As String
            ''' <summary>
            ''' The Campo numbering starts at 3, after NumProcesso and Nome, and runs to 48, which
            ''' gives 46 Campo properties.
            ''' </summary>
            Public Property Campo3() As String
            Public Property Campo4() As String
            Public Property Campo5() As String
            Public Property Campo6() As String
            Public Property Campo7() As String
            Public Property Campo8() As String
            Public Property Campo9() As String
            Public Property Campo10() As String
            Public Property Campo11() As String
            Public Property Campo12() As String
            Public Property Campo13() As String
            Public Property Campo14() As String
            Public Property Campo15() As String
            Public Property Campo16() As String
            Public Property Campo17() As String
            Public Property Campo18() As String
            Public Property Campo19() As String
            Public Property Campo20() As String
            Public Property Campo21() As String
            Public Property Campo22() As String
            Public Property Campo23() As String
            Public Property Campo24() As String
            Public Property Campo25() As String
            Public Property Campo26() As String
            Public Property Campo27() As String
            Public Property Campo28() As String
            Public Property Campo29() As String
            Public Property Campo30() As String
            Public Property Campo31() As String
            Public Property Campo32() As String
            Public Property Campo33() As String
            Public Property Campo34() As String
            Public Property Campo35() As String
            Public Property Campo36() As String
            Public Property Campo37() As String
            Public Property Campo38() As String
            Public Property Campo39() As String
            Public Property Campo40() As String
            Public Property Campo41() As String
            Public Property Campo42() As String
            Public Property Campo43() As String
            Public Property Campo44() As String
            Public Property Campo45() As String
            Public Property Campo46() As String
            Public Property Campo47() As String
            Public Property Campo48() As String

        End Class

    End Class
End Class
