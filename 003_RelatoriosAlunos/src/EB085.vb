' Defines report EB085 as a Telerik report along with its data types: a per-row record that the
' report binds to, a 23-slot day header type and a holder of string settings. Data reaches the
' report only through AddSource. The DataTable overload turns the rows into Formula objects and
' hands them to the enumerable overload, which sets DataSource. GetTxtsDias collects the 23 day
' text boxes in day order, so they can be reached by index alongside the 23 numbered day
' properties of CabecalhoDias and Formula.
Imports System.Drawing.Drawing2D
Imports MilaLia.Reporting
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB085
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Returns a new list of this report's day boxes ordered day 1 to 23, so index 0 is txtDia1.
    ''' Any box not yet assigned appears as Nothing in its slot.
    ''' </summary>
    Private Function GetTxtsDias() As List(Of Telerik.Reporting.TextBox)
        Return {txtDia1, txtDia2, txtDia3, _
                txtDia4, txtDia5, txtDia6, _
                txtDia7, txtDia8, txtDia9, _
                txtDia10, txtDia11, txtDia12, _
                txtDia13, txtDia14, txtDia15, _
                txtDia16, txtDia17, txtDia18, _
                txtDia19, txtDia20, txtDia21, _
                txtDia22, txtDia23}.ToList()

    End Function

    ''' <summary>
    ''' Both overloads end here, so Formula is the only row type the report receives as its data
    ''' source.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table with the ToTypedList extension and passes the result on, so table input
    ''' and list input reach DataSource the same way.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor

        ''' <summary>
        ''' Defaults to the report's own class name; the other three properties stay Nothing until a
        ''' caller sets them.
        ''' </summary>
        Public Property IDRelatorio As String = "EB085"
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property DataDeXaY As String

    End Class

    ''' <summary>
    ''' Holds one text per day column. Its 23 properties line up by number with the boxes from
    ''' GetTxtsDias, so Dia5 pairs with index 4, which is txtDia5.
    ''' </summary>
    Public Class CabecalhoDias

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
        Public Property Dia23 As String

    End Class

    ''' <summary>
    ''' Each instance is one row. The ordinal day properties run from PrimeiroDia to
    ''' VigesimoTerceiroDia, 23 in all, matching the Dia1 to Dia23 numbering, so VigesimoTerceiroDia
    ''' pairs with Dia23. A Double that is never set reads as 0.
    ''' </summary>
    Public Class Formula

        Public Property NomeAluno As String
        Public Property Total As Double
        Public Property DisAReceber As Double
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
        Public Property VigesimoDia As Double
        Public Property VigesimoPrimeiroDia As Double
        Public Property VigesimoSegundoDia As Double
        Public Property VigesimoTerceiroDia As Double

    End Class

End Class
End Namespace
