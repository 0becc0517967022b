' Fills a Telerik report with a school year, twelve monthly values, a job title line and the
' NomeMod text, all taken from a Construtor object passed to the constructor. The fields below
' hold the report's controls. The constructor is the only code that writes data into them. It
' first builds the controls, then hands the report to Utils.SetDadosComuns, and only then assigns
' values. Each month value is written twice, once to a first group of text boxes and once to a
' matching group whose names end in 2, so both copies show the same figures.
Imports MilaLia.Core.Extensions

Partial Public Class P45
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The WithEvents fields let Handles clauses attach to control events. Friend fields are
    ''' reachable from the rest of the assembly, while Private ones only from this class.
    ''' </summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Picture boxes hold no data from Construtor. Their content is left to the initialisation and
    ''' common-setup calls in the constructor.
    ''' </summary>
    Friend WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents txtCargo As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Panel2 is a container control, so any boxes placed inside it are positioned relative to it
    ''' rather than to the section.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtOut2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox88 As Telerik.Reporting.TextBox
    Private WithEvents TextBox89 As Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents txtNov2 As Telerik.Reporting.TextBox
    Private WithEvents txtJan2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents txtDez2 As Telerik.Reporting.TextBox
    Private WithEvents txtAbr2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    Private WithEvents txtMai2 As Telerik.Reporting.TextBox
    Private WithEvents txtMar2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents txtFev2 As Telerik.Reporting.TextBox
    Private WithEvents txtJun2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox112 As Telerik.Reporting.TextBox
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents txtJul2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    Private WithEvents TextBox121 As Telerik.Reporting.TextBox
    Private WithEvents txtAgo2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents txtSet2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The header section is the band printed once at the start of the report.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

	''' <summary>
	''' The report is filled only here, so every field read from dados must be ready before the
	''' call. A null dados fails at the first property read.
	''' </summary>
	Public Sub New(ByVal dados As Construtor)
		InitializeComponent()
		' Runs after InitializeComponent because it receives the report whose controls must
		' already exist. The month assignments below come after it, so they take precedence over
		' anything it may write to the same boxes.
		Utils.SetDadosComuns(Me)

		' AnoLetivo and the month properties are assigned straight to Value with no formatting, so
		' the report shows whatever each property holds.
		txtAnoLetivo.Value = dados.AnoLetivo
		' The months run from September to August, and the September value comes from the property
		' named Stm.
		txtSet.Value = dados.Stm
		txtOut.Value = dados.Out
		txtNov.Value = dados.Nov
		txtDez.Value = dados.Dez
		txtJan.Value = dados.Jan
		txtFev.Value = dados.Fev
		txtMar.Value = dados.Mar
		txtAbr.Value = dados.Abr
		txtMai.Value = dados.Mai
		txtJun.Value = dados.Jun
		txtJul.Value = dados.Jul
		txtAgo.Value = dados.Ago

		' This second group repeats the same twelve properties. A change to one month's source
		' must be made in both groups, or the two copies will disagree.
		txtSet2.Value = dados.Stm
		txtOut2.Value = dados.Out
		txtNov2.Value = dados.Nov
		txtDez2.Value = dados.Dez
		txtJan2.Value = dados.Jan
		txtFev2.Value = dados.Fev
		txtMar2.Value = dados.Mar
		txtAbr2.Value = dados.Abr
		txtMai2.Value = dados.Mai
		txtJun2.Value = dados.Jun
		txtJul2.Value = dados.Jul
		txtAgo2.Value = dados.Ago

        ' The literal template carries a {0} placeholder, and FormatWith from the imported
        ' extensions is given NomeCargo for it, so the label always begins with "Cargo: ".
        txtCargo.Value = "Cargo: {0}".FormatWith(dados.NomeCargo)
		' NomeMod is copied as is, with no prefix, unlike the job title above.
		txtNomeMod.Value = dados.NomeMod
	End Sub

End Class
