' Shows a caller-supplied title and message in a small form. The caller sets TituloMensagem and
' ConteudoMensagem, then calls PopulateForm to copy them onto the caption and label. The close
' button closes and disposes the form.
Imports System.ComponentModel
Imports Gizmox.WebGUI.Forms

Public Class MyOwnMessageBox

    Public Sub PopulateForm()
        Me.Cursor = Cursors.WaitCursor
        ' Both properties must be set before this call, because values are copied once and later
        ' changes are not shown.
        Me.Text = TituloMensagem.ToUpper
        LblMessageText.Text = ConteudoMensagem
        Me.Cursor = Cursors.Default
    End Sub

    Private _TituloMensagem As String
    Private _ConteudoMensagem As String

    ''' <summary>
    ''' Browsable(False) hides the property from the designer's property grid.
    ''' </summary>
    <Browsable(False)> _
    Public Property TituloMensagem() As String
        Get
            Return _TituloMensagem
        End Get
        Set(ByVal value As String)
            _TituloMensagem = value
        End Set
    End Property

    <Browsable(False)> Public Property ConteudoMensagem() As String
        Get
            Return Me._ConteudoMensagem
        End Get
        Set(ByVal value As String)
            Me._ConteudoMensagem = value
        End Set
    End Property

    Private Sub BtFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtFechar.Click
        Me.Close()
        ' After disposal this instance cannot be shown again.
        Me.Dispose()
    End Sub
End Class
