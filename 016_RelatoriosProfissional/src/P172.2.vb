' Declares, inside the Telerik report class P172, a nested Formula.Dados class of plain
' auto-properties: nineteen whole-number BL figures followed by total and difference figures, with
' no logic of their own.
Imports Telerik.Reporting.Drawing
Imports MilaLia.Relatorios.Formulas

Partial Public Class P172
  Inherits Telerik.Reporting.Report

#Region "+Formulas"
  Partial Public Class Formula

#Region "+Dados"
    Partial Public Class Dados
      ''' <summary>
      ''' Each of BL1 through BL19 is an Int32 auto-property that reads as 0 until assigned.
      ''' </summary>
      Public Property BL1 As Int32

      Public Property BL2 As Int32

      Public Property BL3 As Int32

      Public Property BL4 As Int32

      Public Property BL5 As Int32

      Public Property BL6 As Int32

      Public Property BL7 As Int32

      Public Property BL8 As Int32

      Public Property BL9 As Int32

      Public Property BL10 As Int32

      Public Property BL11 As Int32

      Public Property BL12 As Int32

      Public Property BL13 As Int32

      Public Property BL14 As Int32

      Public Property BL15 As Int32

      Public Property BL16 As Int32

      Public Property BL17 As Int32

      Public Property BL18 As Int32

      Public Property BL19 As Int32

      Public Property TotalH As Double

      Public Property TotalBL As Double

      ''' <summary>
      ''' TotalMes sits among the Double totals but is an Int32.
      ''' </summary>
      Public Property TotalMes As Int32

      ''' <summary>
      ''' Like TotalH and TotalBL, this and Diferenca are Double, so they can hold fractions that
      ''' an Int32 figure cannot.
      ''' </summary>
      Public Property TotalAcumulado As Double

      Public Property Diferenca As Double

    End Class
#End Region
  End Class
#End Region

End Class
