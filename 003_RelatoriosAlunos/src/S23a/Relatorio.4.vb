' Builds a Telerik report header with a title, the report ID, the print time and school images,
' then binds a Formula item and shows group header sections according to its discipline-count
' flags.
Imports MilaLia.Core.Extensions
Imports Relatorios.Alunos.S23a.QueryTables
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(Optional IDRelatorio As String = "S23a")
        InitializeComponent()

        txtTitulo.Value = "Registo Biográfico do Aluno"
        txtIDRelatorio.Value = IDRelatorio
        ' The print time is taken when the report object is constructed, not when it is rendered.
        txtImpresso.Value = "Impresso em: {0} - {1}".FormatWith(Now.To_ddmmyyyy_ZeroPadded, Now.ToShortTimeString)

        picPOCH.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        picLogoEscola.Value = DadosComuns.Escola.ImagemEscola
    End Sub

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item

        groupHeaderSection2.Visible = item.Tem6Disciplinas
        groupHeaderSection4.Visible = item.aMaisDe3Disciplinas And (item.aMenosDe6Disciplinas)
        ' Section 5 also requires Tem6Disciplinas, so it appears only when section 2 is visible
        ' too.
        groupHeaderSection5.Visible = item.aMaisDe6Disciplinas And item.Tem6Disciplinas

    End Sub

End Class
End Namespace
