' Feeds a Telerik report with rows of Formula objects plus two display flags. Both AddSource
' overloads end by storing the rows in MySource and binding the report to that wrapper. Construtor
' and NomeDisciplinas hold plain string values, with twenty-one discipline name slots.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

#Region " Construtores "

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property DataInicio As String
        Public Property DataTermo As String
        Public Property TituloDocente As String
        Public Property Escola As String
        Public Property OrgaoGestao As String
        Public Property LocalidadeEscola As String
    End Class

#End Region

#Region " Source "

    Public Class NomeDisciplinas
        Public Property Disc_1 As String
        Public Property Disc_2 As String
        Public Property Disc_3 As String
        Public Property Disc_4 As String
        Public Property Disc_5 As String
        Public Property Disc_6 As String
        Public Property Disc_7 As String
        Public Property Disc_8 As String
        Public Property Disc_9 As String
        Public Property Disc_10 As String
        Public Property Disc_11 As String
        Public Property Disc_12 As String
        Public Property Disc_13 As String
        Public Property Disc_14 As String
        Public Property Disc_15 As String
        Public Property Disc_16 As String
        Public Property Disc_17 As String
        Public Property Disc_18 As String
        Public Property Disc_19 As String
        Public Property Disc_20 As String
        Public Property Disc_21 As String
    End Class

    ''' <summary>
    ''' The whole object becomes the report's data source, so the two flags travel alongside the row
    ''' list.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
        Public Property MostraTerceiraTabela As Boolean
    End Class

#End Region

    ''' <summary>
    ''' Must be assigned before AddSource runs, since AddSource writes into it rather than creating
    ''' it.
    ''' </summary>
    Friend Property MySource As Source

#Region " Métodos "

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' ToList copies the sequence into a new list, so later changes to the caller's enumerable
        ' are not seen.
        MySource.DataSource = items.ToList()
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table rows to Formula objects, then reuses the enumerable overload for
        ' binding.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

#End Region

End Class
End Namespace
