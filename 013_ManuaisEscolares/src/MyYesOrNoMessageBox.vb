' A yes/no dialog form whose title and body setters update the caption and label, and whose two
' buttons each close and dispose the form before raising their own event.
Option Explicit On

Public Class MyYesOrNoMessageBox
    Dim _TituloMensagem As String
    Dim _ConteudoMensagem As String

    <System.ComponentModel.Browsable(False)> _
    Public Property TituloMensagem() As String
        Get
            Return _TituloMensagem
        End Get
        Set(ByVal Value As String)
            _TituloMensagem = Value
            ' The caption is upper-cased, so "Aviso" shows as "AVISO", while the getter returns
            ' "Aviso".
            Me.Text = TituloMensagem.ToUpper
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> _
    Public Property ConteudoMensagem() As String
        Get
            Return _ConteudoMensagem
        End Get
        Set(ByVal Value As String)
            _ConteudoMensagem = Value
            LblMessageText.Text = ConteudoMensagem
        End Set
    End Property

    Public Event BotaoNaoClicked()

    Private Sub BtNao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtNao.Click
        Close()
        Me.Dispose()
        ' Raised after disposal, so handlers should not use this form's controls.
        RaiseEvent BotaoNaoClicked()
    End Sub

    Public Event BotaoSimClicked()

    Private Sub BtSim_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtSim.Click
        Close()
        Me.Dispose()
        RaiseEvent BotaoSimClicked()
    End Sub
End Class
