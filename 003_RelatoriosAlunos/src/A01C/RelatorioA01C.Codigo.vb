Imports MilaLia.Reporting.Core

Namespace Relatorios.Alunos.A01C
Partial Public Class RelatorioA01C
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The designer setup runs first and SetDadosComuns(Me) second, so the shared settings it
    ''' applies are laid over the finished layout. Swapping the two calls changes which one wins.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetDadosComuns(Me)

    End Sub
    ''' <summary>
    ''' Binds the whole report to a single Formula object. Each call replaces the previous data
    ''' source rather than adding to it.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

End Class

''' <summary>
''' Holds the report's header values. Every property is a String with no checks, so an unset one
''' stays Nothing and whatever reads it must allow for that.
''' </summary>
Public Class Construtor
    Property NomeCurso As String
    Property AnoLetivo As String
    Property Ano As String
    Property Turma As String
    Property Periodo As String
    Property NomeEscola As String
    Property IDRelatorio As String

End Class
End Namespace
