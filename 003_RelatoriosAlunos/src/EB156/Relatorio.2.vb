' Builds the EB156 student report from a Construtor. The constructor first creates the controls,
' applies shared data through Utils.SetDadosComuns, then copies the Construtor's text into the
' text boxes. It also uses the flags to show or hide parts of the layout and to place the European
' Social Fund logo. SetToReport is called separately to bind a list of Formula items as the
' report's data source, which feeds the group header and detail rows.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB156
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoTurma As Telerik.Reporting.TextBox
    Friend WithEvents txtApreciacaoGlobal As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMedidasApoio As Telerik.Reporting.TextBox
    Friend WithEvents txtObservacoes As Telerik.Reporting.TextBox
    Friend WithEvents PanelAvaliacaoGlobal As Telerik.Reporting.Panel
    Friend WithEvents txtTransita As Telerik.Reporting.TextBox
    Friend WithEvents txtDiretoraTurma As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox

    Public Sub New(ByVal PC As Construtor)

        InitializeComponent()

        ' Runs right after InitializeComponent, so the controls exist before shared data is
        ' applied to them.
        Utils.SetDadosComuns(Me)

        txtAnoLetivo.Value = PC.AnoLetivo & " - " & PC.Periodo
        ' Joins the two values with " - "; for example, Ano "7" and Turma "B" give "7 - B".
        txtAnoTurma.Value = PC.Ano & " - " & PC.Turma
        txtIDRelatorio.Value = PC.IDRelatorio
        txtApreciacaoGlobal.Value = PC.ApreciacaoGlobal
        txtMedidasApoio.Value = PC.MedidasApoio
        ' Visibility and value are set independently, so a hidden txtTransita still receives
        ' PC.Transita.
        txtTransita.Visible = PC.MostraTransita
        txtTransita.Value = PC.Transita
        txtDiretoraTurma.Value = PC.DiretoraTurma
        PanelAvaliacaoGlobal.Visible = PC.MostraAvaliacaoGlobal
        txtObservacoes.Value = PC.Observacoes

        ' The group header and the detail follow the same flag, so with False the bound Formula
        ' list produces no visible rows.
        GroupHeaderSection3.Visible = PC.ComDominiosParametros
        detail.Visible = PC.ComDominiosParametros

        'Logotipo Financiado pelo Fundo Social Europeu
        If (PC.CursoEcoFinanciado = True) Then
            ' Only one picture box gets the image; a position outside these three cases leaves all
            ' of them as InitializeComponent set them.
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If


    End Sub


    ''' <summary>
    ''' Replaces the report's data source with the given list; nothing else here sets it.
    ''' </summary>
    Public Sub SetToReport(item As List(Of Formula))

        DataSource = item

    End Sub

  
End Class
End Namespace
