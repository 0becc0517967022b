Namespace Relatorios.Alunos
''' <summary>
''' The helpers of the student reports: every one of Relatorios.Common.Utils, plus those only these
''' reports use.
''' </summary>
Friend Class Utils
    Inherits Relatorios.Common.Utils

    ''' <summary>
    ''' Footer of the class-plan subreports: the school, school year, class and class director of
    ''' the plan, those that are given, joined by " - ".
    ''' </summary>
    Friend Shared Sub setFooterPlanoTurma(footer As Telerik.Reporting.PageFooterSection, dados As EB205_PlanoTurma.Construtor)
        Dim partes = {dados.NomeDaEscola, dados.AnoLetivo, dados.NomeDaTurma, dados.DiretorTurma}.Where(Function(x) Not String.IsNullOrWhiteSpace(x))
        footer.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txtRodapePlanoTurma", .Value = String.Join(" - ", partes)})
    End Sub

    ''' <summary>
    ''' Text typed by a user as it goes into an HtmlTextBox.
    ''' </summary>
    Friend Shared Function ToHtmlTextBox(txt As String) As String
        Return ToHtml(txt)
    End Function

    ''' <summary>
    ''' A report image copied from a bitmap through its GDI handle, as the AN27 pautas show their
    ''' logo. The bitmap is disposed and the handle freed; Mono's gdi32 has no DeleteObject, so
    ''' there the handle is left to Mono.
    ''' </summary>
    Friend Shared Function ImagemDeBitmap(bitmap As System.Drawing.Bitmap) As System.Drawing.Image
        Using bitmap
            Dim handle = bitmap.GetHbitmap()
            Try
                Return System.Drawing.Image.FromHbitmap(handle)
            Finally
                If Environment.OSVersion.Platform = PlatformID.Win32NT Then DeleteObject(handle)
            End Try
        End Using
    End Function

    <System.Runtime.InteropServices.DllImport("gdi32.dll")>
    Private Shared Function DeleteObject(hObject As IntPtr) As Boolean
    End Function
End Class
End Namespace
