' Defines a Telerik report. Its constructor builds the layout and then applies shared settings
' through Utils.SetDadosComuns. The nested Formula class holds a student's identification, family,
' enrolment and document details. Callers fill one Formula instance and pass it to AddSource,
' which binds it as the report's data.
Namespace Relatorios.Alunos
Partial Public Class EB022
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub
    Public Class Formula
        Public Property NomeChefeSA() As String

        Public Property ServicoAdmin() As String
        Public Property NomeEscola() As String
        Public Property NomeAluno() As String
        Public Property TipoDocID() As String
        Public Property NumDocID() As String
        Public Property NomePai() As String
        Public Property NomeMae() As String
        Public Property DataNascimento() As String
        Public Property Morada() As String
        Public Property frequenta() As String
        Public Property CicloEnsino() As String
        Public Property Ano() As String
        Public Property Turma() As String
        Public Property NumAluno() As String
        Public Property Situacao() As String
        Public Property NumProcesso() As String
        Public Property Local() As String
        Public Property Data() As String
        Public Property IDRelatorio() As String
        ''' <summary>
        ''' Estrangeiro is the only non-string field, so dates and numbers reach the report already
        ''' formatted as text.
        ''' </summary>
        Public Property Estrangeiro() As Boolean
        Public Property Naturalidade() As String
    End Class

    ''' <summary>
    ''' Assigns the single Formula object as DataSource, replacing any source set earlier.
    ''' </summary>
    Public Sub AddSource(ByVal source As Formula)
        Me.DataSource = source
    End Sub
End Class
End Namespace
