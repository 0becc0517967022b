' Shows an error text in a form with an optional title, and lets the user close it or download
' that text as a PDF report. PopulateForm should run first, since the title it stores sets the
' report title and the file name.
Imports Gizmox.WebGUI.Common
Imports Gizmox.WebGUI.Forms
Imports MilaLia.Core.Web
Public Class JErrosProgressBar
    Inherits FormBase
    Private _TituloOpcional As String = ""
    Public Sub PopulateForm(ByVal Erro As String, Optional Titulo As String = "")
        Me.Cursor = Cursors.WaitCursor
        txtErros.Text = Erro
        ' A blank or whitespace-only title leaves both the label and the stored title unchanged.
        If Trim(Titulo) <> "" Then
            lbltitulo.Text = Titulo
            _TituloOpcional = Titulo
        End If

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtFechar.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        Me.Cursor = Cursors.WaitCursor

        Dim stream As IO.Stream
        stream = ReportingHelper.GeraRelatorioErrosSimples(txtErros.Text, _TituloOpcional)
        If _TituloOpcional <> "" Then
            ' Only spaces are replaced, so "Erros de Importacao" gives "Erros_de_Importacao.pdf".
            SendFile(stream, Replace(_TituloOpcional, " ", "_") + ".pdf", MilaLia.Core.Shared.DownloadContentType.PDF)
        Else
            SendFile(stream, "Erros.pdf", MilaLia.Core.Shared.DownloadContentType.PDF)
        End If
        Me.Cursor = Cursors.Default
    End Sub
End Class
