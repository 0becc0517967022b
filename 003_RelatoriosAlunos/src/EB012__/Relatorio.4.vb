' Defines a Telerik report that builds its layout, then applies shared settings, and takes its
' data from a Formula object through SetToReport. Construtor holds string fields, an image and a
' report id.
Imports System.Drawing
Imports Relatorios.Alunos.EB012__
Namespace Relatorios.Alunos.EB012__
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        'Dentro do InitializeComponent não coloquem as funções da Empresa:
        Utils.SetDadosComuns(Me)

    End Sub
    Public Sub SetToReport(item As Formula)
        ' Each call replaces the previous data source.
        Me.DataSource = item
    End Sub
End Class
Public Class Construtor
    Public Property NumProcesso As String
    Public Property NomeAluno As String
    Public Property Naturalidade As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property FotografiaAluno As Image
    Public Property NumDocID As String
    ''' <summary>
    ''' Each new instance starts with "EB012" unless a caller sets another value.
    ''' </summary>
    Public Property IDRelatorio As String = "EB012"
End Class

End Namespace
