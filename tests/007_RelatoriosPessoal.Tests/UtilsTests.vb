Imports Relatorios.Pessoal
Imports Telerik.Reporting

Public Class UtilsTests

    <Fact>
    Public Sub ToHtml_EscapesMarkupBreaksCrLfAndDoublesBraces()
        ' Ampersands and angle brackets are escaped, including the one in an already-escaped
        ' entity. CrLf becomes <br />, a lone Lf is kept, and single braces become double.
        Assert.Equal("a &amp;lt; &lt;b&gt;<br />{{x}}" & vbLf, Utils.ToHtml("a &lt; <b>" & vbCrLf & "{x}" & vbLf))
        Assert.Equal("", Utils.ToHtml("   "))
        Assert.Equal("", Utils.ToHtml(Nothing))
    End Sub

    <Fact>
    Public Sub ConfigureHeaderImage_PlacesTheLogoInEveryCentralPictureBox()
        Using img As New System.Drawing.Bitmap(2, 2)
            Dim rpt As New MapaTransportes(New MapaTransportes.Dados With {.ImgCabecalho = img})
            ' Find searches nested items, and Single fails unless exactly one item bears this
            ' name.
            Dim pb = CType(rpt.Items.Find("pbLogoCentral", True).Single(), PictureBox)
            Assert.Same(img, pb.Value)
            Assert.Equal(Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional, pb.Sizing)
        End Using
    End Sub

    <Fact>
    Public Sub FormatDbl_RoundsToTheGivenDecimals()
        ' The number is formatted in the current culture so its decimal separator is the one
        ' FormatDbl accepts. The default rounds to two decimals, so 3.14159 gives 3.14.
        Dim pi = (3.14159).ToString(Globalization.CultureInfo.CurrentCulture)
        Assert.Equal(3.14, Utils.FormatDbl(pi))
        Assert.Equal(3.142, Utils.FormatDbl(pi, 3))
        ' An empty string is not read as zero; it throws.
        Assert.Throws(Of InvalidCastException)(Function() Utils.FormatDbl(""))
    End Sub
End Class
