' Builds a Telerik report from one Dados object. The constructor runs the designer setup first,
' then passes the header image to Utils.ConfigureHeaderImage together with the report itself. It
' then binds the whole Dados instance as the data source, so the report's expressions read its
' properties.
Imports System.Drawing
Imports Relatorios
Imports Telerik.Reporting.Drawing

Public Class DeclaracaoGenerica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Data must not be Nothing, since its header image is read before anything else is bound.
    ''' </summary>
    Sub New(ByVal Data As Dados)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so the designer-created report items already exist when
        ' the header is configured.
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)
        Me.DataSource = Data
        'Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Plain property bag. Dates such as DataExtenso and DataImpresso are strings, so the caller
    ''' formats them before filling this object.
    ''' </summary>
    Public Class Dados
        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property NifEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property FaxEscola As String
        Public Property LocalidadeEscola As String
        Public Property DataExtenso As String
        Public Property Titulo As String
        Public Property TipoResponsavel As String
        Public Property NomeResponsavel As String
        Public Property NomeFuncionario As String
        Public Property TipoIdentificacaoFuncionario As String
        Public Property NumeroIdentificacaoFuncionario As String
        Public Property NifFuncionario As String
        Public Property MoradaFuncionario As String
        Public Property CategoriaProfissionalFuncionario As String
        Public Property TextoEscola As String
        Public Property SuprimeRodape As Boolean
    End Class
End Class
