' Nests two plain property-bag classes inside this partial Telerik report: Construtor holds single
' header values, and Formula holds one row with an identifier, a name, four numbered series and
' three totals. No logic lives here. Every property is a String, so any numeric work, formatting
' or percentage is done by the code that fills these objects before the report reads them.
Partial Public Class EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos
    Inherits Telerik.Reporting.Report

#Region " Classes "
    Public Class Construtor

        Public Property Curso As String
        ''' <summary>
        ''' DataFim and DataInicio are strings, so dates arrive already formatted, and nothing here
        ''' checks that DataInicio comes before DataFim.
        ''' </summary>
        Public Property DataFim As String
        Public Property DataInicio As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property Escola As String

    End Class

    ''' <summary>
    ''' Each instance is one row. HFrequentadas, HFaltas, TFaltas and PFaltas each use the suffixes
    ''' 1 to 10. Any slot that is never assigned stays Nothing.
    ''' </summary>
    Public Class Formula
        Public Property NumeroProcesso As String
        Public Property NomeAluno As String
        Public Property HFrequentadas_1 As String
        Public Property HFrequentadas_2 As String
        Public Property HFrequentadas_3 As String
        Public Property HFrequentadas_4 As String
        Public Property HFrequentadas_5 As String
        Public Property HFrequentadas_6 As String
        Public Property HFrequentadas_7 As String
        Public Property HFrequentadas_8 As String
        Public Property HFrequentadas_9 As String
        Public Property HFrequentadas_10 As String

        Public Property HFaltas_1 As String
        Public Property HFaltas_2 As String
        Public Property HFaltas_3 As String
        Public Property HFaltas_4 As String
        Public Property HFaltas_5 As String
        Public Property HFaltas_6 As String
        Public Property HFaltas_7 As String
        Public Property HFaltas_8 As String
        Public Property HFaltas_9 As String
        Public Property HFaltas_10 As String

        Public Property TFaltas_1 As String
        Public Property TFaltas_2 As String
        Public Property TFaltas_3 As String
        Public Property TFaltas_4 As String
        Public Property TFaltas_5 As String
        Public Property TFaltas_6 As String
        Public Property TFaltas_7 As String
        Public Property TFaltas_8 As String
        Public Property TFaltas_9 As String
        Public Property TFaltas_10 As String

        Public Property PFaltas_1 As String
        Public Property PFaltas_2 As String
        Public Property PFaltas_3 As String
        Public Property PFaltas_4 As String
        Public Property PFaltas_5 As String
        Public Property PFaltas_6 As String
        Public Property PFaltas_7 As String
        Public Property PFaltas_8 As String
        Public Property PFaltas_9 As String
        Public Property PFaltas_10 As String

        ''' <summary>
        ''' The totals are stored values, not sums of the numbered slots. They match those slots
        ''' only if whatever fills the row sets them from the same data.
        ''' </summary>
        Public Property Total_HFaltas As String
        Public Property Total_HFrequentadas As String
        Public Property Total_TFaltas As String

    End Class

#End Region

End Class
