' Builds a Telerik report from the formula data. Each measure of each student becomes its own row,
' and the student's number and name are repeated on every row.
Option Strict On
Option Explicit On

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios

Namespace Relatorios.Alunos
Partial Public Class EB209d
  Inherits Telerik.Reporting.Report

  Public Sub New(dados As Subreport_DL542018.Formula, ByVal anoLetivo As String, ByVal turma As String, Optional iDRelatorio As String = "EB209d")
    InitializeComponent()
    Utils.SetDadosComuns(Me)

    txtIDRelatorio.Value = iDRelatorio
    ' The year and the turma are joined by a spaced hyphen into one caption value.
    txtAnoLetivoTurma.Value = anoLetivo & " - " & turma
    Dim tab As New Tabela
    For Each d As Subreport_DL542018.Dados In dados.Dados
      ' A student with no measures adds no rows, so that student does not appear in the report.
      For i As Integer = 0 To d.Medidas.Count - 1
        Dim ln As New Linha(d.Numero, d.Nome, d.Medidas(i))
        tab.Linhas.Add(ln)
      Next
    Next
    Me.DataSource = tab
  End Sub


  Private Class Tabela
    Public Property Linhas As New List(Of Linha)
  End Class

  Private Class Linha
    Public Property Numero As Integer
    Public Property Nome As String
    Public Property Medida As String
    Public Sub New(Numero As Integer, Nome As String, Medida As String)
      Me.Numero = Numero
      Me.Nome = Nome
      Me.Medida = Medida
    End Sub

  End Class


End Class
End Namespace
