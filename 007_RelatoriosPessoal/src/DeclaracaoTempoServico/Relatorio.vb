Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace DeclaracaoTempoServico

    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Public Sub New(item As Dados)

            ' This call is required by the designer.
            InitializeComponent()

            ' Runs after InitializeComponent so the item tree exists; every leaf named
            ' pbLogoCentral gets the logo, scaled proportionally.
            Utils.ConfigureHeaderImage(Me, item.ImgCabecalho)

            ' Add any initialization after the InitializeComponent() call.
            DataSource = item

            ' Fixed 1.5 cm footer height for the print date and report ID boxes.
            pageFooterSection1.Height = New Unit(1.5, UnitType.Cm)

        End Sub

    End Class
End Namespace
