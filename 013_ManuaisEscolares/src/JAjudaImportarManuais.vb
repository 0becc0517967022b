' Shows one of two PDF help guides, chosen by program type and found beside the referring page, in
' an embedded box the user can print.
Imports GalmelioDal
Imports MilaLia.Core.Web

Imports System.Data.SqlClient
Imports System.IO
Imports Gizmox.WebGUI.Common.Resources

Imports NPOI.HSSF.UserModel
Imports NPOI.POIFS.FileSystem


Public Class JAjudaImportarManuais
  Inherits MilaLia.Core.Web.FormBase


#Region " Windows Form Designer generated code "

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub

#End Region

  Public Sub PopulateForm(Programa As Services.TipoPrograma)

    Dim retorno As String = System.Web.HttpContext.Current.Request.UrlReferrer.GetLeftPart(UriPartial.Path)
    Dim appPath As Integer = retorno.LastIndexOf("/")
    If appPath < 0 Then
      Exit Sub
    End If
    retorno = retorno.Substring(0, appPath)

    Dim link As String = ""
    If Programa = Services.TipoPrograma.SASE Then
      ' The millisecond (0 to 999) changes the query string between loads, so the browser is less
      ' likely to reuse a cached PDF.
      link = retorno + "/Manuais/ASE_manuais_escolares.pdf?v=" & DateTime.Now.Millisecond
    Else
      link = retorno + "/Manuais/Importar_Manuais_Escolares_Alunos.pdf?v=" & DateTime.Now.Millisecond
    End If

    HtmlBox1.Url = link

  End Sub


  Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
    ' Prints whatever PopulateForm loaded, so it must run first.
    HtmlBox1.Print()
  End Sub
End Class
