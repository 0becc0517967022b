' Builds the SEC001 student report. The constructor first creates the controls and shows the
' report ID. It then applies the common data and, for eco-financed courses, places the European
' Social Fund image in the left, centre or right picture box according to the school's setting.
' SetToReport later supplies the data.
Imports MilaLia.Reporting
Namespace Relatorios.Alunos.RelatorioSEC001_SEC001_CC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Relatório SEC001
    ''' </summary>
    Public Sub New(cursoEcoFinanciado As Boolean, Optional IDRelatorio As String = "SEC001")

        'Codigo relativo a inicialização dos componentes
        Me.InitializeComponent()

        ' InitializeComponent must run first so this text box exists. The caller's ID is shown, or
        ' "SEC001" by default.
        txtIDRelatorio.Value = IDRelatorio

        'Set dos Dados comuns
        Utils.SetDadosComuns(Me)

        ' When this is false, or the position matches none of the three cases, no logo box
        ' receives the image.
        If cursoEcoFinanciado Then

            'Logotipo Fundo do Social Europeu
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                'Esquerda
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu

                    'Centro
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu

                    'Direita
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu

            End Select


        End If

    End Sub

    ''' <summary>
    ''' Sets the given Formula as the report's data source, replacing any earlier one.
    ''' </summary>
    Public Sub SetToReport(item As Formula)

        DataSource = item

    End Sub

End Class
End Namespace
