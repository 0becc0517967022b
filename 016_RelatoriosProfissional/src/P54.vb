' Telerik report that shows a given module name after shared setup and binds Formula rows as its
' data, converting a DataTable first.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Imports MilaLia.Reporting

Partial Public Class P54
    Inherits Telerik.Reporting.Report

    Public Class Construtor
        Public Property NomeMod As String
    End Class

#Region "Formula"
    Public Class Formula
        Public Property Empresa As String
        Public Property Monitor As String
        
    End Class


#End Region

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        txtNomeMod.Value = dados.NomeMod
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Reuses the typed overload, so both overloads set DataSource the same way.
        AddSource(source.ToTypedList(Of Formula))
    End Sub
End Class
