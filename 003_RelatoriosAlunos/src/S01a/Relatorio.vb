' Builds a Telerik report whose layout controls are declared as fields and laid out by the
' designer's InitializeComponent. The constructor runs that setup first, then writes the report
' identifier into its text box and applies the shared settings through Utils.SetDadosComuns. For a
' co-financed course, it places the school's funding image in one of three picture boxes.
' SetToReport then binds a Formula instance as the data the report renders.
Imports Relatorios.Utilitarios
Imports MilaLia.Core.Utilitarios
Imports MilaLia.Core.Enums

Namespace Relatorios.Alunos.S01a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents Table2 As Telerik.Reporting.Table
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These three picture boxes stay empty unless the constructor assigns the school's image to
    ''' one of them.
    ''' </summary>
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtDeclaracaoGaia As Telerik.Reporting.TextBox

    ''' <summary>
    ''' IDRelatorio defaults to "S01a" when omitted, and cursoEcoFinanciado alone decides whether
    ''' any logo is shown.
    ''' </summary>
    Public Sub New(cursoEcoFinanciado As Boolean, Optional IDRelatorio As String = "S01a")
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        ' This assignment comes after InitializeComponent, which creates the report's controls, so
        ' the text box exists before its value is set.
        txtIDRelatorio.Value = IDRelatorio

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        'Carrega os logos do Fundo Social Europeu
        If cursoEcoFinanciado Then
            ' At most one picture box gets the image; a position value matching none of the three
            ' cases leaves all logos blank.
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
    ''' Assigning the Formula object as DataSource lets the report's bound fields read from it when
    ''' rendered.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Relatorios.Alunos.S01a.Formula)
        Me.DataSource = item
    End Sub
End Class
End Namespace
