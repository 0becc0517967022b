' Builds a Telerik report whose header shows a school year, class and report ID, and whose rows
' are subject and module entries, each with its own list of taught contents. The constructor sets
' the header from a Construtor object. SetToReport must then be called to bind the list of Dados
' rows.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.Utils
Imports Telerik.Reporting.Shapes
Imports Utils = MilaLia.Reporting.Utils
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Utils

Namespace Relatorios.Alunos
Partial Public Class EB207_PlanificacaoDasDisciplinas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The header text boxes exist only after InitializeComponent runs, so they are filled after
    ''' it; AnoLetivo "A" and NomeTurma "B" give "A - B".
    ''' </summary>
    Sub New(dados As EB207_PlanificacaoDasDisciplinas.Construtor)

        ' Required for telerik Reporting designer support
        InitializeComponent()

        '' Settings to report
        Utils.SetDadosComuns(Me)

        'Cabeçalho
        Me.txtAnoLetivoTurma.Value = "{0} - {1}".FormatWith(dados.AnoLetivo, dados.NomeTurma)
        Me.txtIDRelatorio.Value = dados.IDRelatorio


        '' Add any other initialization after the InitializeComponent() call.

    End Sub

    Public Sub SetToReport(dados As List(Of EB207_PlanificacaoDasDisciplinas.Dados))
        ' Replaces any previous data source; each list element becomes one report row.
        Me.DataSource = dados
    End Sub

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
    End Class

    Public Class Dados

        Public Sub New()
            ' A new row starts with an empty, non-null content list.
            Me.Planificacoes = New List(Of Planificacao)
        End Sub

        Public Property Disciplina As String
        Public Property Modulo As String
        Public ReadOnly Property TemPlanificacoes As Boolean
            Get
                ' False when the list is Nothing or empty, so a new row reports False until an
                ' item is added.
                Return Not ((Me.Planificacoes Is Nothing) OrElse (Not Me.Planificacoes.Any()))
            End Get
        End Property

        Public Property Planificacoes As List(Of Planificacao)

        Public Class Planificacao
            Public Property OrdemDeLecionacao As Integer
            Public Property ConteudoProgramatico As String
            Public Property NumeroTemposALecionar As Double
        End Class
    End Class

End Class
End Namespace
