' Defines a Telerik absence-justification report that is filled through its nested Formula object.
' The constructor builds the layout and then applies shared settings through Utils.SetDadosComuns.
' Callers fill a Formula with header text and a list of rows, then pass it to SetToReport to bind
' it as the data source. Each row holds a date, subject, hour and absence count, and Formula sums
' the counts on each read.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB166
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        ' Called after InitializeComponent, so it receives the report with its layout already
        ' built.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        Me.DataSource = item
    End Sub
    Public Class Formula
        ''' <summary>
        ''' Construtor da Class Formula
        ''' </summary>
        Public Sub New()
            NomeRelatorio = "EB166"
            TituloRelatorio = "JUSTIFICAÇÃO DE FALTAS"
            ' Starting with an empty list lets TotalFaltas return 0 rather than fail. Setting
            ' ListaDados to Nothing later would make its loop throw.
            ListaDados = New List(Of Dados)
        End Sub
        Property DataDeXaY As String
        Property DiretorTurma As String
        Property Nome As String
        Property Turma As String
        Property NomeRelatorio As String
        Property TituloRelatorio As String

        ''' <summary>
        ''' Somatório total de faltas
        ''' </summary>
        ReadOnly Property TotalFaltas As Integer
            Get
                ' Recomputed on every read, so rows with 2 and 3 absences give 5.
                Dim total As Integer = 0
                For Each item In Me.ListaDados
                    total += item.Faltas
                Next
                Return total
            End Get
        End Property

        ''' <summary>
        ''' Classe que preenche a tabela dos dados do aluno
        ''' </summary>
        Class Dados
            Property Data As String
            Property Disciplina As String
            Property Faltas As Integer
            Property Hora As String
        End Class
        Property ListaDados As List(Of Dados)
    End Class
End Class
End Namespace
