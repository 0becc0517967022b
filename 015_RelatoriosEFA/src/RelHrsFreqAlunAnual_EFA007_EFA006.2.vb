' Declares two nested data holders for this report: a row pairing a Docente string with twelve
' numbered Double values and a total, and print settings whose two flags default to on.
Partial Public Class RelHrsFreqAlunAnual_EFA007_EFA006
    Inherits Telerik.Reporting.Report

    Public Class Formula
        Public Property Docente As String
        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double
        ''' <summary>
        ''' Htotal is set on its own, and nothing here keeps it equal to H1 through H12, so whoever
        ''' fills the row must set it.
        ''' </summary>
        Public Property Htotal As Double
    End Class

    Public Class Configuracao
        ''' <summary>
        ''' Both flags start as True, so a Configuracao left unchanged enables both options.
        ''' </summary>
        Public Sub New()
            Me.MostraAverbamento = True
            Me.ImprimirEFA006 = True
        End Sub
        Public Property MostraAverbamento As Boolean
        Public Property ImprimirEFA006 As Boolean
    End Class
End Class
