' Extends the Telerik report class P36b with a nested Formula class that only holds string values
' for other code to set and read; it contains no logic of its own.
Partial Public Class P36b
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        ''' <summary>
        ''' Ano1 has only a total, while Ano2 and Ano3 each carry three period values plus a total.
        ''' </summary>
        Public Property TotalAno1 As String
        Public Property PrimeiroPeriodoAno2 As String
        Public Property SegundoPeriodoAno2 As String
        Public Property TerceiroPeriodoAno2 As String
        Public Property TotalAno2 As String
        Public Property PrimeiroPeriodoAno3 As String
        Public Property SegundoPeriodoAno3 As String
        Public Property TerceiroPeriodoAno3 As String
        Public Property TotalAno3 As String
        ''' <summary>
        ''' Every value is a String, so nothing here parses, validates or sums them.
        ''' </summary>
        Public Property TotalInjustificadas As String
        Public Property TotalFaltas As String
        Public Property MaximoInj As String
        Public Property MaximoTotal As String
        Public Property MCAno1 As String
        Public Property MCAno2 As String
        Public Property MCAno3 As String
        Public Property MRAno1 As String
        Public Property MRAno2 As String
        Public Property MRAno3 As String
    End Class
End Class
