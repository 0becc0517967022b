' Fills a Telerik report's header text boxes from a Construtor object after applying shared
' settings. Construtor presets IDRelatorio to "P067", so txtNomeMod shows that unless the caller
' changes it.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Component.Reporting

Partial Public Class P067
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        ' Runs after InitializeComponent, once the designer has created the report items.
        Utils.SetDadosComuns(Me)

        txtCodigoCliente.Value = dados.CodigoCliente
        txtEscola.Value = dados.Escola
        txtNifCliente.Value = dados.NIF_Cliente
        txtNomeMod.Value = dados.IDRelatorio
        txtNomePrograma.Value = dados.NomePrograma
        txtVersaoPrograma.Value = dados.VersaoPrograma
        txtEmailResponsavel.Value = dados.Email
    End Sub

    Public Class Construtor
        Public Property Escola As String
        Public Property IDRelatorio As String
        Public Property NomePrograma As String
        Public Property VersaoPrograma As String
        Public Property NIF_Cliente As String
        Public Property CodigoCliente As String
        Public Property Email As String
        Public Sub New()
            ' Default report ID, so callers need not set it themselves.
            IDRelatorio = "P067"
        End Sub
    End Class
End Class
