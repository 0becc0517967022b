' Partial Telerik report class that supplies the data shapes and data binding for report EB088.
' Construtor carries header values such as school year, class, date range and footer image, and
' CabecalhoMes carries 23 day labels. Formula is the row type, with a name, two totals and 23
' per-day numbers. Rows reach the report through either AddSource overload, and both end by
' setting the report's DataSource. GetTxtsDias exposes the 23 day boxes in the same order as the
' day fields.
Imports System.Drawing
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
    Partial Public Class EB088
        Inherits Report


        ''' <summary>
        ''' Builds a new list of this report's day boxes on each call, in day order: index 0 is
        ''' txtDia1 and index 22 is txtDia23. Callers can index it by day position minus one.
        ''' </summary>
        Private Function GetTxtsDias() As List(Of TextBox)
            Return {
                    txtDia1,
                    txtDia2,
                    txtDia3,
                    txtDia4,
                    txtDia5,
                    txtDia6,
                    txtDia7,
                    txtDia8,
                    txtDia9,
                    txtDia10,
                    txtDia11,
                    txtDia12,
                    txtDia13,
                    txtDia14,
                    txtDia15,
                    txtDia16,
                    txtDia17,
                    txtDia18,
                    txtDia19,
                    txtDia20,
                    txtDia21,
                    txtDia22,
                    txtDia23
                    }.ToList()
        End Function

        ''' <summary>
        ''' Plain holder of header values; only IDRelatorio has a preset value, and the others stay
        ''' Nothing until a caller assigns them.
        ''' </summary>
        Public Class Construtor
            ''' <summary>
            ''' Defaults to this report's own code, so callers need not set it.
            ''' </summary>
            Public Property IDRelatorio As String = "EB088"
            Public Property AnoLetivo As String
            Public Property Turma As String
            Public Property DataDeXaY As String
            Public Property ImagemRodape As Image
        End Class

        ''' <summary>
        ''' Holds 23 label slots, the same count as the boxes GetTxtsDias returns, so Dia1 through
        ''' Dia23 line up with index 0 through 22.
        ''' </summary>
        Public Class CabecalhoMes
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
        ''' One data row per student. The 23 day values run in order from PrimeiroDia to
        ''' VigesimoTerceiroDia, and any value left unset reads as 0.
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

        ''' <summary>
        ''' Replaces any earlier source with the given sequence as it stands, without copying or
        ''' checking it here.
        ''' </summary>
        Public Sub AddSource(items As IEnumerable(Of Formula))
            DataSource = items
        End Sub

        ''' <summary>
        ''' Maps each table row to a Formula through ToTypedList, then reuses the sequence overload
        ''' so both entry points bind data the same way.
        ''' </summary>
        Public Sub AddSource(source As DataTable)
            AddSource(source.ToTypedList(Of Formula)())
        End Sub

    End Class

End Namespace
