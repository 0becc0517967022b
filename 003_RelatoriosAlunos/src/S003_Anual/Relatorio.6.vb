' Sets up an annual student report for one organisation type and then binds it to data. The
' constructor shows the table and group header for classic or semestral organisation, or
' trimestral for any other value, and shrinks the other two headers. Data is bound later by
' passing a Formula to SetToReport.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core
Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal tipoOrganizacao As Organizacao, Optional IDRelatorio As String = "S003_Anual")
        '
        ' Required for telerik Reporting designer support
        '
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' The report ID shown on the report defaults to this report's own code unless the caller
        ' passes another.
        txtIDRelatorio.Value = IDRelatorio
        If tipoOrganizacao = Organizacao.Classica Then
            Me.TableClassica.Visible = True
            Me.groupHeaderClassico.Visible = True
            ' The unused headers are given a tiny height so they take almost no space in the
            ' layout.
            Me.groupHeaderTrimestral.Height = New Unit(0.1)
            Me.groupHeaderSemestral.Height = New Unit(0.1)
        ElseIf tipoOrganizacao = Organizacao.Semestral Then
            Me.TableSemestres.Visible = True
            Me.groupHeaderSemestral.Visible = True
            Me.groupHeaderClassico.Height = New Unit(0.1)
            Me.groupHeaderTrimestral.Height = New Unit(0.1)
        Else
            Me.TableTrimestres.Visible = True
            Me.groupHeaderTrimestral.Visible = True
            Me.groupHeaderSemestral.Height = New Unit(0.1)
            Me.groupHeaderClassico.Height = New Unit(0.1)
        End If
    End Sub


    Public Sub SetToReport(item As Formula)
        ' Assigning the data source replaces any previous one, so the last call decides what is
        ' rendered.
        Me.DataSource = item
    End Sub


End Class
End Namespace
