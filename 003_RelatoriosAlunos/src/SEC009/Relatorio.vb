' Builds a report from a Construtor and four item lists. The constructor copies the Construtor's
' values into text boxes, hides sections according to its Suprime flags, and, for a co-financed
' course, places the school's ImagemFundoSocialEuropeu in one of three picture boxes. Callers then
' fill the lists through the Add methods and call SetToReport last, since binding reads the lists
' as they stand at that call.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections.Generic

Namespace Relatorios.Alunos.SEC009
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(preencheConstrutor As Construtor, CursoEcoFinanciado As Boolean)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = preencheConstrutor.IDRelatorio
        detail.Visible = Not preencheConstrutor.SuprimeIdentificacao
        groupFooterSection1.Visible = Not preencheConstrutor.SuprimeEB015_1
        groupFooterSection.Visible = Not preencheConstrutor.SuprimeEB015_2
        ' The transfer box shows only when Transferencia is neither Nothing nor empty; AndAlso
        ' stops Length from being read on Nothing.
        txtTransferencia.Visible = Not preencheConstrutor.Transferencia Is Nothing AndAlso preencheConstrutor.Transferencia.Length <> 0
        txtObservacoes.Visible = Not preencheConstrutor.SuprimeObservacoes
        TextBox18.Visible = Not preencheConstrutor.SuprimeObservacoes
        TextBox25.Value = preencheConstrutor.CargosServicosAdministrativos
        txtObservacoes.Value = preencheConstrutor.Observacoes
        txtLegenda.Value = preencheConstrutor.Legenda
        txtTransferencia.Value = preencheConstrutor.Transferencia

        ' A position other than the three handled leaves every logo box unset.
        If CursoEcoFinanciado = True Then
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

    Dim Source As New List(Of Formula)
    Dim SourceSubEB15 As New List(Of EB15_Sec.Formula)
    Dim SourceSubEB15_01 As New List(Of EB15_Sec01.Formula)
    ''' <summary>
    ''' Holds the same item type as SourceSubEB15 but is filled only by AddSubEB15Source3 and feeds
    ''' Relatorio3.
    ''' </summary>
    Dim SourceSubEB15_02 As New List(Of EB15_Sec.Formula)

    Public Sub AddSource(item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddSubEB15_01Source(item As EB15_Sec01.Formula)
        SourceSubEB15_01.Add(item)
    End Sub

    Public Sub AddSubEB15Source(item As EB15_Sec.Formula)
        SourceSubEB15.Add(item)
    End Sub

    Public Sub AddSubEB15Source3(item As EB15_Sec.Formula)
        SourceSubEB15_02.Add(item)
    End Sub


    ''' <summary>
    ''' Binds Source to this report and hands each other list to its own subreport.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
        Relatorio3.SetToReport(SourceSubEB15_02)
        Relatorio1.SetToReport(SourceSubEB15_01)
        Relatorio2.SetToReport(SourceSubEB15)
    End Sub

End Class
End Namespace
