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
End Class
End Namespace
