' Builds a Telerik report out of text box and picture box fields and fills a few of its text boxes
' from a Construtor object passed to the constructor. The constructor runs InitializeComponent
' first, then Utils.SetDadosComuns on the report, and only after that writes dados.Mes, NomeCurso
' with AnoInicioFim, AnoLetivo, NomeMod and NomeTurma into their boxes. Only those five text boxes
' get a value in this constructor; the day boxes, the total, the numbered boxes and the seven
' picture boxes are not touched here.
Imports MilaLia.Core.Extensions

Partial Public Class P69
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every control field is declared WithEvents, so methods of this class can handle its events
    ''' through Handles clauses. Each field holds Nothing until InitializeComponent assigns it.
    ''' </summary>
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtRegistoPresencasDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtMes As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The numbered TextBox fields say nothing of their role through their names. Find a box by its
    ''' position in the layout before changing it.
    ''' </summary>
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' txtDia1 through txtDia23 are twenty-three separate fields, not an array. Code that fills
    ''' them must name each one, and adding a day means adding a field.
    ''' </summary>
    Private WithEvents txtDia1 As Telerik.Reporting.TextBox
    Private WithEvents txtDia2 As Telerik.Reporting.TextBox
    Private WithEvents txtDia3 As Telerik.Reporting.TextBox
    Private WithEvents txtDia4 As Telerik.Reporting.TextBox
    Private WithEvents txtDia5 As Telerik.Reporting.TextBox
    Private WithEvents txtDia6 As Telerik.Reporting.TextBox
    Private WithEvents txtDia7 As Telerik.Reporting.TextBox
    Private WithEvents txtDia8 As Telerik.Reporting.TextBox
    Private WithEvents txtDia9 As Telerik.Reporting.TextBox
    Private WithEvents txtDia10 As Telerik.Reporting.TextBox
    Private WithEvents txtDia11 As Telerik.Reporting.TextBox
    Private WithEvents txtDia12 As Telerik.Reporting.TextBox
    Private WithEvents txtDia13 As Telerik.Reporting.TextBox
    Private WithEvents txtDia14 As Telerik.Reporting.TextBox
    Private WithEvents txtDia15 As Telerik.Reporting.TextBox
    Private WithEvents txtDia16 As Telerik.Reporting.TextBox
    Private WithEvents txtDia17 As Telerik.Reporting.TextBox
    Private WithEvents txtDia18 As Telerik.Reporting.TextBox
    Private WithEvents txtDia19 As Telerik.Reporting.TextBox
    Private WithEvents txtDia20 As Telerik.Reporting.TextBox
    Private WithEvents txtDia21 As Telerik.Reporting.TextBox
    Private WithEvents txtDia22 As Telerik.Reporting.TextBox
    Private WithEvents txtDia23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox16 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents txtTotal As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These four logo boxes, together with pbLogoDireita, pbLogoEsquerda and pbLogoRodape, make
    ''' seven PictureBox fields. None of them receives an image in the constructor.
    ''' </summary>
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Every value read from dados goes straight into a control's Value, so the fields of dados
    ''' must be ready before the report is created.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        ' This runs after InitializeComponent, because the controls must already exist. It also
        ' runs before the specific assignments, so if it sets any of the same boxes, the values
        ' below take their place.
        Utils.SetDadosComuns(Me)

        txtMes.Value = dados.Mes

        ' The pattern puts NomeCurso before a spaced hyphen and AnoInicioFim after it. For
        ' example, "A" and "B" give "A - B". The hyphen still appears when either part is empty.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
    End Sub

End Class
