' Nests a plain data class inside the partial EB086 report whose Double auto-properties hold
' values set by callers; it has no logic, and every property starts at zero.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Utils.Extensions
Imports MilaLia.Reporting.Utils
Namespace Relatorios.Alunos
Partial Public Class EB086
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Classe que representa as formulas de agregacao calculadas
    ''' </summary>
    Partial Public Class Formula
        ''' <summary>
        ''' H8 has no T8 partner; the paired T and H properties run only from 9 to 12.
        ''' </summary>
        Public Property H8 As Double
        Public Property T9 As Double
        Public Property H9 As Double
        Public Property T10 As Double
        Public Property H10 As Double
        Public Property T11 As Double
        Public Property H11 As Double
        Public Property T12 As Double
        Public Property H12 As Double
        ''' <summary>
        ''' TTotal and HTotal are stored, not summed from the numbered properties, so callers must
        ''' set them separately.
        ''' </summary>
        Public Property TTotal As Double
        Public Property HTotal As Double
    End Class

End Class
End Namespace
