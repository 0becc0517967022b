' Collects Formula rows, added singly, as a sequence or from a DataTable, into one list, then
' binds that list as the report's data source when SetToReport is called.
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Reporting.Utils
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB181
Public Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        MyBase.New()

        'Required For telerik Reporting designer support
        'Do not delete!
        InitializeComponent()

        'Add any constructor code after InitializeComponent call
        SetDadosComuns(Me)
    End Sub

    Dim Source As New List(Of Formula)
    Public Sub AddRow(ByVal item As Formula)
        Source.Add(item)
    End Sub
    Public Sub AddRows(ByVal items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    ''' <summary>
    ''' Converts the table's rows to Formula items through ToTypedList and appends them after any
    ''' rows already added.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddRows(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' This is the only place the collected list becomes the report's DataSource, so call it after
    ''' adding rows.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
    End Sub

End Class
End Namespace
