Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P62
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each report item is held in a Private field declared WithEvents, so any method of the
    ''' partial class P62 can subscribe to its events with a Handles clause. Each field stays
    ''' Nothing until an instance is assigned to it.
    ''' </summary>
    Private WithEvents txtAnoLetivo As TextBox
    ''' <summary>
    ''' PictureBox fields such as this one are Telerik.Reporting picture items, a different type
    ''' from the TextBox items around them. Assigning a new instance to a WithEvents field moves any
    ''' Handles subscriptions onto that new instance.
    ''' </summary>
    Private WithEvents pbLogoDireita As PictureBox
    Private WithEvents pbLogoEsquerda As PictureBox
    Private WithEvents txtNomeEscola As TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As TextBox
    Private WithEvents pbLogoMinTrabalho As PictureBox
    Private WithEvents pbLogoSoMinEducacao As PictureBox
    Private WithEvents pbLogoSoMinTrabalho As PictureBox
    Private WithEvents pbLogoMinEducacao As PictureBox
    ''' <summary>
    ''' These declarations fix only the names and types of the numbered TextBox fields. They set no
    ''' content, layout or order on the report.
    ''' </summary>
    Private WithEvents TextBox34 As TextBox
    Private WithEvents TextBox33 As TextBox
    Private WithEvents TextBox32 As TextBox
    Private WithEvents TextBox31 As TextBox
    Private WithEvents TextBox30 As TextBox
    Private WithEvents txtLocalidadeEscola As TextBox
    Private WithEvents txtCargoDireccao As TextBox
    Private WithEvents txtSecretario As TextBox
    Private WithEvents TextBox27 As TextBox
    Private WithEvents txtDT As TextBox
    Private WithEvents pbLogoRodape As PictureBox
    Private WithEvents txtEscolaLicenciada As TextBox
    Private WithEvents txtEmpresa As TextBox
    Private WithEvents txtNomeMod As TextBox
    Private WithEvents txtNomeDT As TextBox
    Private WithEvents txtNomeSecretario As TextBox
    Private WithEvents txtNomeDireccao As TextBox
    Private WithEvents txtTituloColunaNumeroProcesso As TextBox
    Private WithEvents TextBox14 As TextBox
    Private WithEvents TextBox13 As TextBox
    Private WithEvents TextBox12 As TextBox
    Private WithEvents TextBox11 As TextBox
    Private WithEvents txtHeaderMCD As TextBox
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Private WithEvents TextBox9 As TextBox
    Private WithEvents TextBox6 As TextBox
    Private WithEvents TextBox5 As TextBox
    Private WithEvents TextBox4 As TextBox
    Private WithEvents TextBox15 As TextBox
    Private WithEvents TextBox25 As TextBox
    Private WithEvents TextBox24 As TextBox
    Private WithEvents TextBox23 As TextBox
    Private WithEvents TextBox22 As TextBox
    ''' <summary>
    ''' Like every field here, txtMCD is Private, so code outside P62 can reach it only through
    ''' members of the class.
    ''' </summary>
    Private WithEvents txtMCD As TextBox
    Private WithEvents TextBox35 As TextBox
    Private WithEvents TextBox29 As TextBox
    Private WithEvents TextBox28 As TextBox
    Private WithEvents TextBox20 As TextBox
    Private WithEvents TextBox19 As TextBox
    Private WithEvents TextBox18 As TextBox
    Private WithEvents TextBox17 As TextBox
    Private WithEvents TextBox16 As TextBox
    Private WithEvents TextBox1 As TextBox
    Private WithEvents TextBox3 As TextBox
    Private WithEvents TextBox10 As TextBox
    ''' <summary>
    ''' Setting any of these WithEvents fields to Nothing detaches the handlers bound to that field
    ''' through Handles.
    ''' </summary>
    Private WithEvents TextBox21 As TextBox
End Class
