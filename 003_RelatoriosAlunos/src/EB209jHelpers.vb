' Produces the color palette for report charts: a Telerik ColorPalette filled with twenty fixed
' colors, each parsed from an HTML hex string and added in the order written, so the first line
' here is the palette's first color.
Namespace Relatorios.Alunos
Public Class EB209jHelpers
    ''' <summary>
    ''' Builds a new palette on every call, so a caller can change the returned object without
    ''' affecting the palette handed to any other report.
    ''' </summary>
    Public Shared Function GetColorPalette() As Telerik.Reporting.Drawing.ColorPalette
        Dim palette As Telerik.Reporting.Drawing.ColorPalette = New Telerik.Reporting.Drawing.ColorPalette()
        ' ColorTranslator.FromHtml turns the #RRGGBB text into a System.Drawing.Color. Each
        ' AddColors call passes a one-element array, so reordering these lines reorders the
        ' palette and adding a line appends one more color.
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#2E86AB")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#a4a8d1")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#001524")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#948b89")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#92BCEA")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#51A3A3")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#DCEDFF")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#1B4965")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#C8D3D5")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#73A6AD")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#006e90")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#6C8484")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#93B7BE")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#3066BE")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#b6a39e")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#114B5F")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#028090")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#5d737e")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#c1bfb5")})
        palette.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#355691")})
        ' The palette holds exactly the twenty colors above, with nothing added after them.
        Return palette
    End Function
End Class
End Namespace
