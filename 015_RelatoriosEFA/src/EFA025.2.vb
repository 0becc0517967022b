' Declares, inside a class that inherits Telerik.Reporting.Report, a nested class Cabecalho that
' holds only state: two numbered series of auto-implemented String properties. It has no methods,
' constructors or validation, so callers may set the properties in any order, and each value stays
' until it is overwritten.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Partial Public Class EFA025
    Inherits Telerik.Reporting.Report

    Partial Public Class Cabecalho

        ''' <summary>
        ''' Forty-six String properties, Disciplina3 through Disciplina48, each start as Nothing and
        ''' accept any value, including an empty string, without checks or conversion.
        ''' </summary>
        Public Property Disciplina3 As String
        Public Property Disciplina4 As String
        Public Property Disciplina5 As String
        Public Property Disciplina6 As String
        Public Property Disciplina7 As String
        Public Property Disciplina8 As String
        Public Property Disciplina9 As String
        Public Property Disciplina10 As String
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String
        Public Property Disciplina13 As String
        Public Property Disciplina14 As String
        Public Property Disciplina15 As String
        Public Property Disciplina16 As String
        Public Property Disciplina17 As String
        Public Property Disciplina18 As String
        Public Property Disciplina19 As String
        Public Property Disciplina20 As String
        Public Property Disciplina21 As String
        Public Property Disciplina22 As String
        Public Property Disciplina23 As String
        Public Property Disciplina24 As String
        Public Property Disciplina25 As String
        Public Property Disciplina26 As String
        Public Property Disciplina27 As String
        Public Property Disciplina28 As String
        Public Property Disciplina29 As String
        Public Property Disciplina30 As String
        Public Property Disciplina31 As String
        Public Property Disciplina32 As String
        Public Property Disciplina33 As String
        Public Property Disciplina34 As String
        Public Property Disciplina35 As String
        Public Property Disciplina36 As String
        Public Property Disciplina37 As String
        Public Property Disciplina38 As String
        Public Property Disciplina39 As String
        Public Property Disciplina40 As String
        Public Property Disciplina41 As String
        Public Property Disciplina42 As String
        Public Property Disciplina43 As String
        Public Property Disciplina44 As String
        Public Property Disciplina45 As String
        Public Property Disciplina46 As String
        Public Property Disciplina47 As String
        Public Property Disciplina48 As String

        ''' <summary>
        ''' Thirteen Modulo properties, Modulo3 through Modulo15, follow the same pattern over a
        ''' shorter range, so code that pairs entries by suffix finds no Modulo for suffixes 16 to
        ''' 48.
        ''' </summary>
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
        ''' <summary>
        ''' The property names are fixed at compile time, so extending either series means declaring
        ''' another property, and renaming one changes the name every caller must use.
        ''' </summary>
        Public Property Modulo15 As String
    End Class
End Class
