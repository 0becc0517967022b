' Builds a Telerik report from two inputs: a Construtor object whose values are formatted into
' header text boxes when the report is created, and a sequence of Formula rows that becomes the
' report's data source. The constructor runs first, initializing components and common settings.
' AddSource is then called with either typed rows or a DataTable, and the DataTable overload
' converts its rows and forwards them to the typed overload.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P58
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the values the constructor writes into the header; they are inserted as given, with no
    ''' checks.
    ''' </summary>
    Public Class Construtor
        Public Property Cargo_RepresentanteEscola As String
        Public Property Cargo_RepresentanteEmpresa As String
        Public Property Cod_Postal_Empresa As String
        Public Property Cod_Postal_Escola As String
        Public Property Data As String
        Public Property Empresa As String
        Public Property Localidade As String
        Public Property MoradaEmpresa As String
        Public Property MoradaEscola As String
        Public Property NomeEscola As String
        Public Property RepresentanteEscola As String
        Public Property RepresentanteEmpresa As String
        Public Property NomeMod As String
    End Class
    ''' <summary>
    ''' Row type for the report body, with one clause, title and description per row.
    ''' </summary>
    Public Class Formula
        Public Property Clausula As String
        Public Property Titulo As String
        Public Property Descricao As String


    End Class

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' The arguments fill {0} to {4} in order: name, address, postal code, representative, then
        ' that representative's role.
        txtEmpresaMoradaCodPostal.Value = "Primeiro Outorgante - Entidade de Acolhimento: {0}, sita no(a)  {1}, {2}, representada por {3}, {4}.".FormatWith(dados.Empresa,
                                                                                                                                                           dados.MoradaEmpresa,
                                                                                                                                                           dados.Cod_Postal_Empresa,
                                                                                                                                                           dados.RepresentanteEmpresa,
                                                                                                                                                           dados.Cargo_RepresentanteEmpresa)


        txtSegundoOutorgante.Value = "Segundo Outorgante - {0}, sita no(a) {1}, {2}, representada por {3}, {4}. ".FormatWith(dados.NomeEscola,
                                                                                                                             dados.MoradaEscola,
                                                                                                                             dados.Cod_Postal_Escola,
                                                                                                                             dados.RepresentanteEscola,
                                                                                                                             dados.Cargo_RepresentanteEscola)


        ' There is no space after the comma, so "X" and "Y" render as "X,Y".
        txtDataLocalidade.Value = "{0},{1}".FormatWith(dados.Data, dados.Localidade)
        txtNomeMod.Value = dados.NomeMod

    End Sub


    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' Assigning replaces any earlier source, so a second AddSource call discards the first set
        ' of rows.
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' ToTypedList converts the table to Formula rows, which then take the same path as a typed
        ' call.
        AddSource(source.ToTypedList(Of Formula))
    End Sub


End Class
