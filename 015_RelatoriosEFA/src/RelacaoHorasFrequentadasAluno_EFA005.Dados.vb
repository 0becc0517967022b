Partial Public Class RelacaoHorasFrequentadasAluno_EFA005
    Inherits Telerik.Reporting.Report

    Partial Public Class Construtor

        ''' <summary>
        ''' Empresa and Escola are plain strings that default to Nothing, like every Dia header
        ''' below, until the caller sets them.
        ''' </summary>
        Public Property Empresa As String
        Public Property Escola As String

        ''' <summary>
        ''' Cabeçalhos dos 23 dias, por ordem; Dia1 a Dia23 vão para txtDia1 a txtDia23
        ''' </summary>
        Public Property Dia1 As String
        Public Property Dia2 As String
        Public Property Dia3 As String
        Public Property Dia4 As String
        Public Property Dia5 As String
        Public Property Dia6 As String
        Public Property Dia7 As String
        Public Property Dia8 As String
        Public Property Dia9 As String
        Public Property Dia10 As String
        Public Property Dia11 As String
        ''' <summary>
        ''' Dia11 is where the ordinal names in Formula turn compound: it pairs with
        ''' DecimoPrimeiroDia, and Dia20 with VigesimoDia.
        ''' </summary>
        Public Property Dia12 As String
        Public Property Dia13 As String
        Public Property Dia14 As String
        Public Property Dia15 As String
        Public Property Dia16 As String
        Public Property Dia17 As String
        Public Property Dia18 As String
        Public Property Dia19 As String
        Public Property Dia20 As String
        Public Property Dia21 As String
        Public Property Dia22 As String
        ''' <summary>
        ''' Dia23 is the last header; a further day would need a Dia24 here and a matching day
        ''' property in Formula.
        ''' </summary>
        Public Property Dia23 As String

    End Class

    ''' <summary>
    ''' The constructor takes it but reads none of its values.
    ''' </summary>
    Public Class Configuracao
    End Class

    ''' <summary>
    ''' One row per student. PrimeiroDia to VigesimoTerceiroDia line up with Dia1 to Dia23 of Construtor.
    ''' </summary>
    Public Class Formula
        Public Property NomeAluno As String
        ''' <summary>
        ''' Each day value is a Double, so it can hold fractions such as 1.5, and it is 0 for any
        ''' day the caller leaves unset.
        ''' </summary>
        Public Property PrimeiroDia As Double
        Public Property SegundoDia As Double
        Public Property TerceiroDia As Double
        Public Property QuartoDia As Double
        Public Property QuintoDia As Double
        Public Property SextoDia As Double
        Public Property SetimoDia As Double
        Public Property OitavoDia As Double
        Public Property NonoDia As Double
        Public Property DecimoDia As Double
        Public Property DecimoPrimeiroDia As Double
        Public Property DecimoSegundoDia As Double
        Public Property DecimoTerceiroDia As Double
        Public Property DecimoQuartoDia As Double
        Public Property DecimoQuintoDia As Double
        Public Property DecimoSextoDia As Double
        Public Property DecimoSetimoDia As Double
        Public Property DecimoOitavoDia As Double
        Public Property DecimoNonoDia As Double
        ''' <summary>
        ''' VigesimoDia is the twentieth day, matched to Dia20, and is not a total.
        ''' </summary>
        Public Property VigesimoDia As Double
        Public Property VigesimoPrimeiroDia As Double
        Public Property VigesimoSegundoDia As Double
        Public Property VigesimoTerceiroDia As Double
        ''' <summary>
        ''' Total is stored like the day values, not summed from them here, so it only matches the
        ''' 23 days if the caller fills it that way; for days of 2, 1.5 and 0 that would be 3.5.
        ''' </summary>
        Public Property Total As Double
    End Class

End Class
