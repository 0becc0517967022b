' Declares a property-only row type nested in the report's Formula class. Each row holds a
' whole-number Processo, a Nome string, eleven string slots Disc1 to Disc11, and, for each slot,
' three integer counts and a Double percentage. Nothing here fills or computes these values.
Namespace P112
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        ''' <summary>
        ''' Has only auto-properties, with no constructor or logic, so every Integer starts at 0,
        ''' every Double at 0.0 and every String at Nothing until they are assigned.
        ''' </summary>
        Public Class FaltasModulosAluno
            ''' <summary>
            ''' The eleven slots are fixed by declaration. A row with fewer entries leaves the later
            ''' slots at Nothing, and a twelfth entry needs new properties.
            ''' </summary>
            Public Property Disc1 As String
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String
            Public Property Disc10 As String
            Public Property Disc11 As String
            ''' <summary>
            ''' Processo and Nome sit outside the per-slot groups and are set once per row.
            ''' </summary>
            Public Property Processo As Integer
            Public Property Nome As String

            ''' <summary>
            ''' Each slot N matches the four properties whose names end in _DiscN. The suffix is the
            ''' only link, so code that fills or reads a slot must use the same N for the string and
            ''' its counts.
            ''' </summary>
            Public Property TLecionados_Disc1 As Integer
            Public Property TFaltas_Disc1 As Integer
            Public Property TRecuperados_Disc1 As Integer
            ''' <summary>
            ''' The percentage is stored, not derived here, so it does not follow changes to the
            ''' counts. Code that sets TFaltas_Disc1 or TLecionados_Disc1 must set this too. As a
            ''' Double it can hold a fraction such as 12.5.
            ''' </summary>
            Public Property PercentagemFaltas_Disc1 As Double
            Public Property TLecionados_Disc2 As Integer
            Public Property TFaltas_Disc2 As Integer
            Public Property TRecuperados_Disc2 As Integer
            Public Property PercentagemFaltas_Disc2 As Double
            Public Property TLecionados_Disc3 As Integer
            Public Property TFaltas_Disc3 As Integer
            Public Property TRecuperados_Disc3 As Integer
            Public Property PercentagemFaltas_Disc3 As Double
            Public Property TLecionados_Disc4 As Integer
            Public Property TFaltas_Disc4 As Integer
            Public Property TRecuperados_Disc4 As Integer
            Public Property PercentagemFaltas_Disc4 As Double
            Public Property TLecionados_Disc5 As Integer
            Public Property TFaltas_Disc5 As Integer
            Public Property TRecuperados_Disc5 As Integer
            Public Property PercentagemFaltas_Disc5 As Double
            Public Property TLecionados_Disc6 As Integer
            Public Property TFaltas_Disc6 As Integer
            Public Property TRecuperados_Disc6 As Integer
            Public Property PercentagemFaltas_Disc6 As Double
            Public Property TLecionados_Disc7 As Integer
            Public Property TFaltas_Disc7 As Integer
            Public Property TRecuperados_Disc7 As Integer
            Public Property PercentagemFaltas_Disc7 As Double
            Public Property TLecionados_Disc8 As Integer
            Public Property TFaltas_Disc8 As Integer
            Public Property TRecuperados_Disc8 As Integer
            Public Property PercentagemFaltas_Disc8 As Double
            Public Property TLecionados_Disc9 As Integer
            Public Property TFaltas_Disc9 As Integer
            Public Property TRecuperados_Disc9 As Integer
            Public Property PercentagemFaltas_Disc9 As Double
            Public Property TLecionados_Disc10 As Integer
            Public Property TFaltas_Disc10 As Integer
            Public Property TRecuperados_Disc10 As Integer
            Public Property PercentagemFaltas_Disc10 As Double
            Public Property TLecionados_Disc11 As Integer
            Public Property TFaltas_Disc11 As Integer
            Public Property TRecuperados_Disc11 As Integer
            ''' <summary>
            ''' This ends the 44 per-slot properties (eleven slots times four). A new slot needs its
            ''' own four-property group in this pattern.
            ''' </summary>
            Public Property PercentagemFaltas_Disc11 As Double
        End Class

    End Class
End Class
End Namespace
