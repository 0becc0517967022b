' Fills a Telerik report for an internship protocol document. Build it with the constructor first,
' which creates the controls and applies shared formatting, then call SetToReport to fill the
' fixed text boxes and bind the clauses.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Namespace Relatorios.Alunos.EB131

Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent runs first so the controls already exist when the shared formatting is
    ''' applied.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Adicionar formatação ao report
        Utils.SetDadosComuns(Me)

    End Sub

    ''' <summary>
    ''' TextBox5 reads "Entre:", a blank line, the first party, then a blank line, the second party,
    ''' a blank line and the closing sentence.
    ''' </summary>
    Public Sub SetToReport(item As Formula, logotipo As System.Drawing.Image)
        'Logotipo
        pbLogoCentral.Value = logotipo

        'Nº Protocolo
        txtIDRelatorio.Value = item.IDRelatorio

        'Localidade
        TextBox10.Value = String.Format("{0}, {1}", item.Localidade, item.Data)


        'Entre: O primeiro;

        TextBox5.Value = String.Format("Entre: {0}{1}{2} {3}{4}{5} {6}{7}É celebrado o presente Protocolo de Estágio em Contexto de Trabalho, que se subordinará às cláusulas seguintes:",
            Environment.NewLine,
            Environment.NewLine,
            item.PrimeiroOutorgante,
            Environment.NewLine,
            Environment.NewLine,
            item.SegundoOutorgante,
            Environment.NewLine,
            Environment.NewLine)

        ' Binding the clauses makes the report repeat its detail section once per clause.
        Me.DataSource = item.Clausulas


    End Sub




End Class
End Namespace
