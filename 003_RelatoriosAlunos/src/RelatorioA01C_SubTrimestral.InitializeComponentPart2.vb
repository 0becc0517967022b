' Plain layout for the missing InitializeComponentPart2: the controls that no other part names or places are
' named here and placed in their section; groups get their sections.
Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Private Sub InitializeComponentPart2()
        Me.TextBox764.Name = "TextBox764"
        Me.TextBox765.Name = "TextBox765"
        Me.TextBox766.Name = "TextBox766"
        Me.TextBox767.Name = "TextBox767"
        Me.TextBox768.Name = "TextBox768"
        Me.TextBox769.Name = "TextBox769"
        Me.TextBox770.Name = "TextBox770"
        Me.TextBox771.Name = "TextBox771"
        Me.TextBox772.Name = "TextBox772"
        Me.TextBox773.Name = "TextBox773"
        Me.TextBox774.Name = "TextBox774"
        Me.TextBox775.Name = "TextBox775"
        Me.TextBox776.Name = "TextBox776"
        Me.TextBox777.Name = "TextBox777"
        Me.TextBox778.Name = "TextBox778"
        Me.TextBox779.Name = "TextBox779"
        Me.TextBox780.Name = "TextBox780"
        Me.TextBox781.Name = "TextBox781"
        Me.TextBox782.Name = "TextBox782"
        Me.TextBox783.Name = "TextBox783"
        Me.TextBox784.Name = "TextBox784"
        Me.TextBox785.Name = "TextBox785"
        Me.TextBox786.Name = "TextBox786"
        Me.TextBox787.Name = "TextBox787"
        Me.TextBox788.Name = "TextBox788"
        Me.TextBox789.Name = "TextBox789"
        Me.TextBox790.Name = "TextBox790"
        Me.TextBox791.Name = "TextBox791"
        Me.TextBox792.Name = "TextBox792"
        Me.TextBox793.Name = "TextBox793"
        Me.TextBox794.Name = "TextBox794"
        Me.TextBox795.Name = "TextBox795"
        Me.TextBox796.Name = "TextBox796"
    End Sub
End Class
End Namespace
