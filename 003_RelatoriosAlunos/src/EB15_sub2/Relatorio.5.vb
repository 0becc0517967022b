' Report that collects Formula items into its Source list, with each AddSource overload passing
' items down to the single-item version.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB15_sub2
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()

        MyBase.New()
        ' Source is created here so later AddSource calls have a list to add to.
        Me.Source = New List(Of Formula)

        'This call is required by the designer.
        InitializeComponent()

    End Sub

    Public Sub AddSource(item As Formula)

        Me.Source.Add(item)

    End Sub

    Public Sub AddSource(item As IEnumerable(Of Formula))

        For Each i In item
            Me.AddSource(i)
        Next

    End Sub

    Public Sub AddSource(source As DataTable)

        ' Table rows become a typed Formula list, then go through the enumerable overload.
        Me.AddSource(source.ToTypedList(Of Formula))

    End Sub

End Class
End Namespace
