' Fills txtNomeMod from the Construtor's NomeMod, then binds Formula rows as DataSource, either
' passed directly or converted from a DataTable.
Imports MilaLia.Core.Extensions.Data

Public Partial Class P64

    Public Class Construtor
        Public Property NomeMod As String
    End Class

    Public Class Formula
        Public Property Obsercacoes As String
    End Class

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        Me.txtNomeMod.Value = dados.NomeMod
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The DataTable overload converts rows to Formula objects and then calls the list
        ' overload, so both paths set DataSource the same way.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

End Class
