' Fills a Telerik report with a grid of students and 23 day columns. SetCabecalhoDaTabela writes
' the header label of each day column from a Dias object. AddSource binds the rows, which are
' Formula objects given either as a sequence or as a DataTable that is first converted. The header
' and the rows are set by separate calls, and neither one depends on the other.
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data

Partial Public Class P42
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Copies the labels by position, so Dia1 goes to txtDia1 and Dia23 goes to txtDia23. A new day
    ''' column needs a new Dias property, a new text box and a new line here. The dias argument must
    ''' not be Nothing, because the first line reads from it.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(dias As Dias)
        txtDia1.Value = dias.Dia1
        txtDia2.Value = dias.Dia2
        txtDia3.Value = dias.Dia3
        txtDia4.Value = dias.Dia4
        txtDia5.Value = dias.Dia5
        txtDia6.Value = dias.Dia6
        txtDia7.Value = dias.Dia7
        txtDia8.Value = dias.Dia8
        txtDia9.Value = dias.Dia9
        txtDia10.Value = dias.Dia10
        txtDia11.Value = dias.Dia11
        txtDia12.Value = dias.Dia12
        txtDia13.Value = dias.Dia13
        txtDia14.Value = dias.Dia14
        txtDia15.Value = dias.Dia15
        txtDia16.Value = dias.Dia16
        txtDia17.Value = dias.Dia17
        txtDia18.Value = dias.Dia18
        txtDia19.Value = dias.Dia19
        txtDia20.Value = dias.Dia20
        txtDia21.Value = dias.Dia21
        txtDia22.Value = dias.Dia22
        txtDia23.Value = dias.Dia23
    End Sub

    ''' <summary>
    ''' ToList reads the sequence once, so the report binds to a fixed list rather than a deferred
    ''' query. MySource is then set as the report's own DataSource, so the rows are read through
    ''' MySource.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        MySource.DataSource = items.ToList
        Me.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Turns the table into Formula rows and passes them to the overload above, so both inputs are
    ''' bound the same way. ToTypedList decides how table columns become properties.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub


    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
    End Class

    ''' <summary>
    ''' Holds one header label for each day column, in the same order as the text boxes.
    ''' </summary>
    Public Class Dias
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

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property DataDeXaY As String
        Public Property NomeTurma As String
        Public Property FaltasRecuperadas As String

    End Class

    ''' <summary>
    ''' Holds one row of the report: a student name, 23 day values in the same order as the Dias
    ''' labels, then Total and DiasAReceber. Total is not computed from the day values here.
    ''' </summary>
    Public Class Formula
        Public Property NomeAluno As String
        Public Property PrimeiroDia As Int32
        Public Property SegundoDia As Int32
        Public Property TerceiroDia As Int32
        Public Property QuartoDia As Int32
        Public Property QuintoDia As Int32
        Public Property SextoDia As Int32
        Public Property SetimoDia As Int32
        Public Property OitavoDia As Int32
        Public Property NonoDia As Int32
        Public Property DecimoDia As Int32
        Public Property DecimoPrimeiroDia As Int32
        Public Property DecimoSegundoDia As Int32
        Public Property DecimoTerceiroDia As Int32
        Public Property DecimoQuartoDia As Int32
        Public Property DecimoQuintoDia As Int32
        Public Property DecimoSextoDia As Int32
        Public Property DecimoSetimoDia As Int32
        Public Property DecimoOitavoDia As Int32
        Public Property DecimoNonoDia As Int32
        Public Property VigesimoDia As Int32
        Public Property VigesimoPrimeiroDia As Int32
        Public Property VigesimoSegundoDia As Int32
        Public Property VigesimoTerceiroDia As Int32
        Public Property Total As Int32
        Public Property DiasAReceber As Int32
    End Class
End Class
