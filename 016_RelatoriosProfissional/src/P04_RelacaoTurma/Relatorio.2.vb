Imports MilaLia.Core.Extensions

Namespace P04_RelacaoTurma
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each report instance creates its own Source when it is constructed, so two reports never
    ''' share one.
    ''' </summary>
    Friend Property MySource As New Source()

    Private WithEvents txtDisc1_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12_4 As Telerik.Reporting.TextBox


    ''' <summary>
    ''' Builds the roster header from dados. The text boxes must be set only after
    ''' InitializeComponent: it creates them, and they stay Nothing until then, so setting them
    ''' earlier would throw.
    ''' </summary>
    Public Sub New(dados As Construtor)

        MyBase.New()

        InitializeComponent()
        ' Called after InitializeComponent so the shared header data goes onto report items that
        ' already exist. The four assignments below run after it, so they win over anything it
        ' writes to the same boxes.
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo
        ' One box carries both values, the course name then its start and end years, joined by " -
        ' " into a single header line.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeMod.Value = dados.NomeMod

    End Sub

End Class
End Namespace
