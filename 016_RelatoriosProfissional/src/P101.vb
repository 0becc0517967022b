' Builds a Telerik report whose header shows the course name with its year range and the module
' name, taken from a Construtor. Formula rows collect in a private list through AddRow, AddRows or
' AddSource, which turns a DataTable into typed rows. SetToReport must run after the rows are
' added: it sums Tempo and Horas into the total text boxes and binds the list as the data source.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P101
    Inherits Telerik.Reporting.Report


    Public Sub New(ByVal dados As Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' For example, NomeCurso "A" and AnoInicioFim "B" give "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod

    End Sub


    Private Source As New List(Of Formula)

#Region "Métodos para adicionar conteúdo em tempo de execução"

    Public Sub AddRow(ByVal item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)

        AddRows(source.ToTypedList(Of Formula))

    End Sub

#End Region

#Region "Totais"

    Public Sub SetToReport()

        Dim totalHoras As Double = 0
        Dim totalTempo As Double = 0

        ' Both totals start at zero, so an empty list shows "0.00"; a sum of 7.5 shows "7.50".
        Source.ForEach(Sub(s) totalTempo += s.Tempo)
        Source.ForEach(Sub(s) totalHoras += s.Horas)

        txtTotalHoras.Value = totalHoras.ToString("0.00")
        txtTotalTempos.Value = totalTempo.ToString("0.00")

        DataSource = Source

    End Sub


#End Region


    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeMod As String
        Public Property DataXaY As String
        Public Property MostraLicenciamento As String

    End Class


    ''' <summary>
    ''' Formula inherits Construtor, so each row also carries the header fields.
    ''' </summary>
    Public Class Formula
        Inherits Construtor
        Public Property NomeProfessor As String
        Public Property Disciplina As String
        Public Property SumListagemHorasLeccionadasTempo As Double
        Public Property SumListagemHorasLeccionadasHoras As Double
        Public Property Professor As String
        Public Property Turno As Double
        Public Property Tempo As Double
        Public Property Horas As Double

    End Class
End Class
