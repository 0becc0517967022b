' Builds a Telerik report that shows a caller-supplied date and report ID and takes its rows from
' Formula records gathered through the AddSource overloads and bound by SetToReport.
Imports System.ComponentModel
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB144
    Inherits Telerik.Reporting.Report


    Public Sub New(ByVal dados As Construtor)
        MyBase.New()

        'This call is required by the report designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        ' The report ID defaults to "Eb144" unless the caller changes it.
        Me.txtData.Value = dados.Data
        Me.txtIDRelatorio.Value = dados.IDRelatorio

    End Sub

    ''' <summary>
    ''' Rows accumulate across AddSource calls, with duplicates kept.
    ''' </summary>
    Private _Source As New List(Of Formula)

    Shadows Sub AddSource(ByVal item As Formula)
        _Source.Add(item)
    End Sub

    Shadows Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each i In item
            AddSource(i)
        Next
    End Sub


    Shadows Sub AddSource(ByVal source As DataTable)
        ' ToTypedList turns the table into Formula items.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Shadows Sub SetToReport()
        ' Binds the rows gathered so far.
        Me.DataSource = _Source
    End Sub

    Public Class Construtor

        Private _IDRelatorio As String = "Eb144"
        Public Property IDRelatorio() As String
            Get
                Return _IDRelatorio
            End Get
            Set(ByVal value As String)
                _IDRelatorio = value
            End Set
        End Property


        Public Property Data As String

    End Class

    Public Class Formula


        Public Property Professor As String
        Public Property Turma As String
        Public Property Disciplina As String
        Public Property Tempo As String

    End Class

End Class
End Namespace
