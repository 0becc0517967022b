Imports Telerik.Reporting
Imports MilaLia.Core.BLL.ExportadoresWord.EF


Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        ' Runs after InitializeComponent so the designer items exist before the common header data
        ' is set.
        Relatorios.Alunos.Utils.SetDadosComuns(Me)
        'Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        ' Exactly one table stays visible. Visibility is never set back to True, so reuse a report
        ' instance for only one item. A Nothing item throws here.
        If item.SemFaltas Then
            Table1.Visible = False
        Else
            Table3.Visible = False
        End If

        Me.DataSource = item

    End Sub
End Class
End Namespace
