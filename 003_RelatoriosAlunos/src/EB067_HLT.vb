' Builds a Telerik report whose data source is an EB067_HLT_PR.Formula item. SetToReport hides
' either the detail section or groupFooterSection1, depending on whether the layout includes
' Saturday.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB067_HLT
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox

    Public Enum TipoRelatorio
        ComSabado = 0
        SemSabado = 1
    End Enum

    ''' <summary>
    ''' The report ID defaults to "EB067". It is written to txtIDRelatorio after SetDadosComuns
    ''' applies the shared settings.
    ''' </summary>
    Public Sub New(Optional IDRelatorio As String = "EB067")
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Call SetDadosComuns(Me)

        txtIDRelatorio.Value = IDRelatorio
    End Sub

    Public Sub SetToReport(tp As TipoRelatorio, item As EB067_HLT_PR.Formula, Optional tituloDiretorTurma As String = "Diretor(a) de turma")
        ' ComSabado hides groupFooterSection1 and SemSabado hides detail, so one of the two stays
        ' visible.
        Select Case tp
            Case TipoRelatorio.ComSabado
                Me.groupFooterSection1.Visible = False
            Case TipoRelatorio.SemSabado
                Me.detail.Visible = False
        End Select
        Me.txtTituloDiretorTurma.Value = tituloDiretorTurma
        Me.DataSource = item
        ' The right-hand logo is shown only for funded items, but its image is assigned either
        ' way.
        Me.pbLogoDireita.Visible = item.ComFinanciamento
        Me.pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
    End Sub
End Class
End Namespace
