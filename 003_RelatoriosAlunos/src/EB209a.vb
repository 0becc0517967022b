' A Telerik report that shows one student's per-discipline rows in fifteen fixed columns. The
' constructor fills the identifying header from a Construtor. setToCabecalho then sets the fifteen
' column titles from a Cabecalho, and setToReport binds a list of Dados rows as the report's data
' source. The three nested classes only carry values into those calls, so the report keeps no
' other state.
Namespace Relatorios.Alunos
Partial Public Class EB209a
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal construtor As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' With AnoLetivo "A" and Turma "B" this shows "A - B"; the & operator treats Nothing as an
        ' empty string, so a missing Turma gives "A - ".
        Me.txtAnoLetivoTurma.Value = construtor.AnoLetivo & " - " & construtor.Turma
        Me.txtAluno.Value = construtor.NomeAluno
        Me.txtIDRelatorio.Value = construtor.IDRelatorio
    End Sub

    Public Sub setToReport(ByVal dados As List(Of Dados))
        ' Each call replaces the previous data source rather than adding rows to it.
        Me.DataSource = dados
    End Sub

    Public Sub setToCabecalho(ByVal cabecalho As Cabecalho)
        ' Column titles map one to one onto Disciplina1 to Disciplina15, so a sixteenth discipline
        ' has no slot here.
        Me.txtDisciplina1.Value = cabecalho.Disciplina1
        Me.txtDisciplina2.Value = cabecalho.Disciplina2
        Me.txtDisciplina3.Value = cabecalho.Disciplina3
        Me.txtDisciplina4.Value = cabecalho.Disciplina4
        Me.txtDisciplina5.Value = cabecalho.Disciplina5
        Me.txtDisciplina6.Value = cabecalho.Disciplina6
        Me.txtDisciplina7.Value = cabecalho.Disciplina7
        Me.txtDisciplina8.Value = cabecalho.Disciplina8
        Me.txtDisciplina9.Value = cabecalho.Disciplina9
        Me.txtDisciplina10.Value = cabecalho.Disciplina10
        Me.txtDisciplina11.Value = cabecalho.Disciplina11
        Me.txtDisciplina12.Value = cabecalho.Disciplina12
        Me.txtDisciplina13.Value = cabecalho.Disciplina13
        Me.txtDisciplina14.Value = cabecalho.Disciplina14
        Me.txtDisciplina15.Value = cabecalho.Disciplina15
    End Sub

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property IDRelatorio As String
    End Class

    Public Class Cabecalho
        ''' <summary>
        ''' The "--" default means any slot the caller leaves unset shows dashes instead of a blank
        ''' header.
        ''' </summary>
        Public Property Disciplina1 As String = "--"
        Public Property Disciplina2 As String = "--"
        Public Property Disciplina3 As String = "--"
        Public Property Disciplina4 As String = "--"
        Public Property Disciplina5 As String = "--"
        Public Property Disciplina6 As String = "--"
        Public Property Disciplina7 As String = "--"
        Public Property Disciplina8 As String = "--"
        Public Property Disciplina9 As String = "--"
        Public Property Disciplina10 As String = "--"
        Public Property Disciplina11 As String = "--"
        Public Property Disciplina12 As String = "--"
        Public Property Disciplina13 As String = "--"
        Public Property Disciplina14 As String = "--"
        Public Property Disciplina15 As String = "--"
    End Class

    Public Class Dados
        Public Property Grupo As String
        Public Property Acomodacao As String
        Public Property Disciplina1 As String
        Public Property Disciplina2 As String
        Public Property Disciplina3 As String
        Public Property Disciplina4 As String
        Public Property Disciplina5 As String
        Public Property Disciplina6 As String
        Public Property Disciplina7 As String
        Public Property Disciplina8 As String
        Public Property Disciplina9 As String
        Public Property Disciplina10 As String
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String
        Public Property Disciplina13 As String
        Public Property Disciplina14 As String
        Public Property Disciplina15 As String

        ''' <summary>
        ''' Total is the only numeric field in a row.
        ''' </summary>
        Public Property Total As Integer
    End Class


End Class
End Namespace
