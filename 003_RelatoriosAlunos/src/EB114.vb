' Fills a report with rows of Formula records. The constructor copies the date and report ID from
' a Construtor into header fields. Rows then collect in a private list through the AddSource
' overloads. SetToReport must be called afterwards to bind that list as the DataSource.
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB114

    Public Sub New(ByVal dados As Construtor)
        ' The list must exist before any AddSource call.
        Me.DS = New List(Of Formula)
        InitializeComponent()

        txtDataCabe.Value = dados.Data
        txtData.Value = dados.Data
        txtIDRelatorio.Value = dados.IDRelatorio
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub AddSource(ByVal item As Formula)
        DS.Add(item)
    End Sub

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each d As Formula In item
            AddSource(d)
        Next
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The DataTable is first converted to a typed Formula list, then each item is appended.
        AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub

    Public Sub SetToReport()
        DataSource = DS
    End Sub

    Private Property DS As List(Of Formula)

    Public Class Construtor

        ''' <summary>
        ''' Defaults to "EB114" unless the caller sets another value.
        ''' </summary>
        Public Property IDRelatorio As String = "EB114"

        Public Property Data As String
    End Class

    ''' <summary>
    ''' Inheriting Construtor gives each row its own IDRelatorio and Data too.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

        Public Property Professor As String

        Public Property Turma As String

        Public Property Disciplina As String

        Public Property Tempo As String
    End Class
End Class
End Namespace
