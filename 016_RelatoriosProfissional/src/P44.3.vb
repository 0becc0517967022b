' Declares a nested data holder inside Formula within the Telerik report class P44, carrying one
' text value and sixty-six integer properties. It has no behaviour of its own, so any values it
' holds come from whatever code sets its properties.
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P44
  Inherits Telerik.Reporting.Report
  Partial Public Class Formula
#Region "Dados"
    ''' <summary>
    ''' Each instance holds one record: Turma plus twenty-two numbered groups of three integers,
    ''' named FJ, FI and FT with suffixes 1 through 22. The class has only the implicit
    ''' parameterless constructor, so objects are filled by setting properties after creation.
    ''' </summary>
    Public Class Dados
      ''' <summary>
      ''' This is an auto-property of a reference type, so it stays Nothing until it is assigned.
      ''' </summary>
      Public Property Turma As String
      ''' <summary>
      ''' Integer auto-properties start at 0, so a group that is never set reads as zeros, not as
      ''' missing. The FJ, FI, FT order repeats for every number.
      ''' </summary>
      Public Property FJ1 As Integer
      Public Property FI1 As Integer
      Public Property FT1 As Integer
      Public Property FJ2 As Integer
      Public Property FI2 As Integer
      Public Property FT2 As Integer
      Public Property FJ3 As Integer
      Public Property FI3 As Integer
      Public Property FT3 As Integer
      Public Property FJ4 As Integer
      Public Property FI4 As Integer
      Public Property FT4 As Integer
      Public Property FJ5 As Integer
      Public Property FI5 As Integer
      Public Property FT5 As Integer
      Public Property FJ6 As Integer
      Public Property FI6 As Integer
      Public Property FT6 As Integer
      Public Property FJ7 As Integer
      Public Property FI7 As Integer
      Public Property FT7 As Integer
      Public Property FJ8 As Integer
      Public Property FI8 As Integer
      Public Property FT8 As Integer
      Public Property FJ9 As Integer
      Public Property FI9 As Integer
      Public Property FT9 As Integer
      Public Property FJ10 As Integer
      Public Property FI10 As Integer
      Public Property FT10 As Integer
      Public Property FJ11 As Integer
      Public Property FI11 As Integer
      Public Property FT11 As Integer
      Public Property FJ12 As Integer
      Public Property FI12 As Integer
      Public Property FT12 As Integer
      Public Property FJ13 As Integer
      Public Property FI13 As Integer
      Public Property FT13 As Integer
      Public Property FJ14 As Integer
      Public Property FI14 As Integer
      Public Property FT14 As Integer
      Public Property FJ15 As Integer
      Public Property FI15 As Integer
      Public Property FT15 As Integer
      Public Property FJ16 As Integer
      Public Property FI16 As Integer
      Public Property FT16 As Integer
      Public Property FJ17 As Integer
      Public Property FI17 As Integer
      Public Property FT17 As Integer
      Public Property FJ18 As Integer
      Public Property FI18 As Integer
      Public Property FT18 As Integer
      Public Property FJ19 As Integer
      Public Property FI19 As Integer
      Public Property FT19 As Integer
      Public Property FJ20 As Integer
      Public Property FI20 As Integer
      Public Property FT20 As Integer
      Public Property FJ21 As Integer
      Public Property FI21 As Integer
      Public Property FT21 As Integer
      ''' <summary>
      ''' Group 22 is the last one, so a twenty-third group would need three new properties that
      ''' follow the same naming.
      ''' </summary>
      Public Property FJ22 As Integer
      Public Property FI22 As Integer
      Public Property FT22 As Integer
    End Class
#End Region
  End Class
End Class
