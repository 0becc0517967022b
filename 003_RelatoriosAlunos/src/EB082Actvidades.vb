' Builds a Telerik report. The constructor fills the header text boxes from a Construtor parameter
' object. AddSource then supplies the rows of Table1 as Formula objects, and a DataTable passed to
' it is first turned into a typed Formula list.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik
Imports System.Collections.Generic
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports System.Data

Namespace Relatorios.Alunos

Partial Public Class EB082Actvidades
    Inherits Telerik.Reporting.Report

    Public Class Construtor
        Public Property IDRelatorio As String = "EB082"
        Public Property DataFim As String
        Public Property DataInicio As String
        Public Property Docente As String
        Public Property Grupo As String
        Public Property Disciplina As String

    End Class

    ''' <summary>
    ''' InitializeComponent runs first so the text boxes exist before their values are set.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' With DataInicio "x" and DataFim "y", the header reads "De x a y".
        Me.txtDataInicioFim.Value = "De {0} a {1}".FormatWith(dados.DataInicio, dados.DataFim)
        Me.txtDocente.Value = dados.Docente
        Me.txtDisciplina.Value = dados.Disciplina
        Me.txtIDRelatorio.Value = dados.IDRelatorio
    End Sub


    Public Sub AddSource(items As IEnumerable(Of Formula))
        Table1.DataSource = items
    End Sub
    ''' <summary>
    ''' Converts the table with ToTypedList and then calls the enumerable overload, so both inputs
    ''' bind Table1 the same way.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub


    ''' <summary>
    ''' Row shape that either AddSource overload hands to Table1 as its data source.
    ''' </summary>
    Public Class Formula
        Public Property NumMatricula As Integer
        Public Property Nome As String
        Public Property FI As Integer
        Public Property FJ As Integer
        Public Property FM As Integer
        Public Property FP As Integer
        Public Property FD As Integer
        Public Property NumProcesso As Integer
        Public Property DataEntrada As String
    End Class

End Class

End Namespace
