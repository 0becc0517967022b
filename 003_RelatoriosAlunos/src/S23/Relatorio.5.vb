Imports Relatorios.Alunos
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.StringExt
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S23
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Its text is fixed in the constructor from the clock at that moment, so it shows when the
    ''' report object was built, not when it is later rendered or exported.
    ''' </summary>
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Construtor predefinido
    ''' </summary>
    Public Sub New(Optional ByVal IDRelatorio As String = "S23")
        ' Every control field is Nothing until InitializeComponent runs, so all the assignments
        ' below must stay after that call.
        MyBase.New()

        'Initialize the report.
        Me.InitializeComponent()

        'Determina o título
        Me.txtTitulo.Value = "Registo Biográfico do Aluno"

        ' Printed in the header as the report code. It defaults to "S23", matching the namespace,
        ' so a caller that reuses this layout under another code passes that code here.
        Me.txtIDRelatorio.Value = IDRelatorio

        'Label que identifica de quando data e hora é que são os dados impressos
        txtImpresso.Value = "Impresso em: {0} - {1}".FormatWith(Dates.To_ddmmyyyy_ZeroPadded(Now), Now.ToShortTimeString)

        'Logótipo da escola
        Me.picPOCH.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        ' This is the school's own image. The line above loads the European Social Fund image into
        ' picPOCH, the funding programme's logo.
        Me.picLogoEscola.Value = DadosComuns.Escola.ImagemEscola
    End Sub

    ''' <summary>
    ''' Envia os dados do DataSet para o relatório
    ''' </summary>
    ''' <param name="item">Objeto do tipo Formula</param>
    Public Sub SetToReport(item As Formula)
        ' The whole report binds to this single Formula object, so its field expressions resolve
        ' against that object's members. A later call replaces the previous source.
        Me.DataSource = item

    End Sub

End Class
End Namespace
