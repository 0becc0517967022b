' Telerik report that binds its data either to a ready list of Formula rows or to a DataTable
' turned into such a list, each Formula holding one period's counts and grade text.
Namespace Relatorios.Alunos
Partial Public Class AtividadesPeriodo
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        MyBase.DataSource = items
    End Sub

    Public Sub AddSource(source As System.Data.DataTable)
        ' Delegates to the list overload, so both paths end by setting the same DataSource.
        Me.AddSource(MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of Formula)(source))
    End Sub

    Public Class Formula
        Public Property Nome As String
        Public Property Periodo As String
        Public Property APrevistas As Integer
        Public Property ADadas As Integer
        Public Property AAssistidas As Integer
        Public Property FInjustificadas As Integer
        Public Property FJustificadas As Integer
        Public Property Nota As String
    End Class
End Class
End Namespace
