' Builds a Telerik report: the constructor fills the header text boxes from a Construtor,
' SetCabecalhoDaTabela labels up to 23 day columns from a NomeDias, and AddSource binds one
' Formula per row to both the report and Table1. Formula's 23 per-day values line up by position
' with NomeDias' 23 headers. A caller builds the report first, then sets the headers and the data.
' A DataTable can be passed instead of Formula objects, because it is turned into Formula items
' before binding.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Partial Public Class P12
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the header values passed to the constructor.
    ''' </summary>
    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String

        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property NomeEscola As String

        Public Property Mes As String
        Public Property AnoLetivo As String

        Public Property NomeTurma As String
    End Class

    ''' <summary>
    ''' Holds the column labels, where Dia1 heads the column for Formula.PrimeiroDia, and so on up
    ''' to Dia23 and VigesimoTerceiroDia.
    ''' </summary>
    Public Class NomeDias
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
    ''' Holds one table row: a student name, 23 per-day values in column order, then Total and
    ''' DiasAReceber.
    ''' </summary>
    Public Class Formula
        Public Property NomeAluno As String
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
        Public Property Total As Double
        Public Property DiasAReceber As Double

    End Class
    ''' <summary>
    ''' InitializeComponent must run first, because the text boxes assigned below are created by it.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)

        ' This call is required by the designer.
        InitializeComponent()

        ' Adicione quaisquer inicializações após a chamada InitializeComponent().
        txtCursoAnoIF.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        ' Each value is copied unchanged, so a Nothing property gives an empty box.
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeMod.Value = dados.NomeMod
        txtMes.Value = dados.Mes


        'COISAS COMUNS
        SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' The header values arrive as strings, so "0" is compared as text.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal dia As NomeDias)
        ' A "0" label is blanked: for example, "15" is shown as "15", but "0" is shown as an empty
        ' cell. Any other text, including Nothing, is passed through as it is.
        txtDia1.Value = If(dia.Dia1 = "0", "", dia.Dia1)
        txtDia2.Value = If(dia.Dia2 = "0", "", dia.Dia2)
        txtDia3.Value = If(dia.Dia3 = "0", "", dia.Dia3)
        txtDia4.Value = If(dia.Dia4 = "0", "", dia.Dia4)
        txtDia5.Value = If(dia.Dia5 = "0", "", dia.Dia5)
        txtDia6.Value = If(dia.Dia6 = "0", "", dia.Dia6)
        txtDia7.Value = If(dia.Dia7 = "0", "", dia.Dia7)
        txtDia8.Value = If(dia.Dia8 = "0", "", dia.Dia8)
        txtDia9.Value = If(dia.Dia9 = "0", "", dia.Dia9)
        txtDia10.Value = If(dia.Dia10 = "0", "", dia.Dia10)
        txtDia11.Value = If(dia.Dia11 = "0", "", dia.Dia11)
        txtDia12.Value = If(dia.Dia12 = "0", "", dia.Dia12)
        txtDia13.Value = If(dia.Dia13 = "0", "", dia.Dia13)
        txtDia14.Value = If(dia.Dia14 = "0", "", dia.Dia14)
        txtDia15.Value = If(dia.Dia15 = "0", "", dia.Dia15)
        txtDia16.Value = If(dia.Dia16 = "0", "", dia.Dia16)
        txtDia17.Value = If(dia.Dia17 = "0", "", dia.Dia17)
        txtDia18.Value = If(dia.Dia18 = "0", "", dia.Dia18)
        txtDia19.Value = If(dia.Dia19 = "0", "", dia.Dia19)
        txtDia20.Value = If(dia.Dia20 = "0", "", dia.Dia20)
        txtDia21.Value = If(dia.Dia21 = "0", "", dia.Dia21)
        txtDia22.Value = If(dia.Dia22 = "0", "", dia.Dia22)
        txtDia23.Value = If(dia.Dia23 = "0", "", dia.Dia23)
    End Sub

    ''' <summary>
    ''' The report receives a materialized List, while Table1 receives the same enumerable the
    ''' caller passed in. A lazy query is therefore enumerated again when the table binds.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items.ToList
        Me.Table1.DataSource = items
    End Sub
    ''' <summary>
    ''' Converts the rows to Formula items, then binds them through the overload above, so both
    ''' binding paths stay the same.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' This is Shared, so report expressions can call it without an instance. Any "." in the
    ''' helper's result becomes ",", so a helper result of "3.50" is returned as "3,50".
    ''' </summary>
    Shared Function DblToStringPreencheVazio(ByVal source As Double) As String
        Return DoubleToStringPreencheVazio2CasasDecimais(source, True).Replace(".", ",")
    End Function
End Class
