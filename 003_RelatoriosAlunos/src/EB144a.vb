' Builds a Telerik report that lists, by school, the lesson summaries not prepared within a date
' range. The constructor sets the shared report data, the report ID and a title that embeds the
' dates. Rows of teacher, day, hour, subject and class collect in SourceList through the AddSource
' overloads. SetToReport must be called after adding rows to bind them.
Imports Telerik.Reporting.Barcode
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB144a
    Private SourceList As New List(Of Formula)

    Public Class Construtor
        Public Property IDRelatorio As String = "EB144a"
        Public Property DataInicio As String
        Public Property DataTermo As String
    End Class

    Public Sub New(ByVal dados As Construtor)
        ' This call is required by the designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = dados.IDRelatorio
        ' The dates are joined exactly as given, with no formatting.
        TextBox2.Value = "RELAÇÃO DE SUMÁRIOS NÃO ELABORADOS POR ESCOLA DE " & dados.DataInicio & " A " & dados.DataTermo & " "
    End Sub

#Region "-Classes-"
    Public Class Formula
        Public Property Escola As String
        Public Property Professor As String
        Public Property Dia As String
        Public Property Hora As String
        Public Property Disciplina As String
        Public Property AnoTurma As String
    End Class

#End Region

#Region "Adicionar uma fonte de dados"
    Public Sub AddSource(item As Formula)
        SourceList.Add(item)
    End Sub

    Public Sub AddSource(item As IEnumerable(Of Formula))
        For Each i In item
            AddSource(i)
        Next
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table to Formula objects, then appends them one by one through the
        ' IEnumerable overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Sub SetToReport()
        ' Binds the list accumulated so far as the report's data.
        Me.DataSource = SourceList
    End Sub
#End Region
End Class
End Namespace
