' Sets up the report in the constructor: designer layout first, then shared settings from
' Utils.SetDadosComuns. SetToReport then takes a filled Formula, shows each level section only if
' its assessment list has entries, and binds the object as data source.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB184
Partial Public Class Relatorio

    Inherits Telerik.Reporting.Report

    Sub New()

        ' Esta chamada é requerida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada de InitializeComponent().
        Utils.SetDadosComuns(Me)

    End Sub

    Public Sub SetToReport(item As Formula)

        ' For example, with two entries in the secondary list and none elsewhere, only Secundario
        ' is shown.
        PrimeiroCiclo.Visible = item.AvaliacoesAnuais_PrimeiroCiclo.Count > 0
        SegundoCiclo.Visible = item.AvaliacoesAnuais_SegundoCiclo.Count > 0
        TerceiroCiclo.Visible = item.AvaliacoesAnuais_TerceiroCiclo.Count > 0
        Secundario.Visible = item.AvaliacoesAnuais_Secundario.Count > 0
        CEF.Visible = item.AvaliacoesAnuais_CEF.Count > 0
        Vocacional.Visible = item.AvaliacoesAnuais_Vocacional.Count > 0

        Me.DataSource = item
    End Sub

End Class
End Namespace
