Partial Class P14
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''pbLogoMinEducacao control.
    '''</summary>
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    '''<summary>
    '''pbLogoSoMinTrabalho control.
    '''</summary>
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox

    '''<summary>
    '''pbLogoSoMinEducacao control.
    '''</summary>
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox

    '''<summary>
    '''pbLogoMinTrabalho control.
    '''</summary>
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox

    '''<summary>
    '''txtPeriodo control.
    '''</summary>
    Private WithEvents txtPeriodo As Telerik.Reporting.TextBox

    '''<summary>
    '''txtNomeCursoAnoInicioFim control.
    '''</summary>
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox

    '''<summary>
    '''txtNomeEscola control.
    '''</summary>
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''txtAnoLetivo control.
    '''</summary>
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox

End Class
