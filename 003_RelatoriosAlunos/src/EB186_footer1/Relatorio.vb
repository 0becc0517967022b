' Telerik report whose constructor builds the designer layout; SetToReport binds one Formula
' object as its data.
Imports MilaLia.Reporting.Model
Imports MilaLia.Reporting.Model.Avaliacao

Namespace Relatorios.Alunos.EB186_footer1
''' <summary>
''' Descrição resumida de Report1.
''' </summary>
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(item As Formula)
        ' Assigning again replaces the previous data source.
        Me.DataSource = item
    End Sub
End Class
End Namespace
