' Builds a Telerik report whose header text boxes are filled in the constructor from a Construtor
' object, and whose detail rows come from Formula records passed to AddSource. Construct the
' report with the header data first, then call AddSource to set its data source.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System.Drawing

Partial Public Class P47
    Inherits Telerik.Reporting.Report

#Region "Construtores"
    Public Sub New(dados As Construtor)
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer-created controls already exist when it
        ' touches them.
        Utils.SetDadosComuns(Me)
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeTurma.Value = dados.NomeTurma
        ' For example, NomeCurso "Informatica" and AnoInicioFim "1-3" give "Informatica - 1-3".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
    End Sub
#End Region


    Public Sub AddSource(items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table with ToTypedList and passes the result to the IEnumerable overload, so
    ''' both overloads end up setting the same DataSource.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

#Region "Classes"
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class
    Public Class Formula
        Public Property Data() As DateTime
        Public Property NumSumario() As Integer
        Public Property Sumario() As String
        Public Property Cargo() As String
        Public Property Docente() As String
    End Class

#End Region

End Class
