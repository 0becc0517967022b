' Fills a report: the constructor copies header values from a Construtor into the report's text
' fields, the AddSource overloads gather Formula rows into one private list, and SetToReport binds
' that list as the report's data source, so rows are meant to be added before it is called.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB096



#Region "Construtor"


    ''' <summary>
    ''' Classe utilitaria para preencher o construtor desta classe.
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Construtor
        Property IDRelatorio As String = "EB096"
        Property DataDeXaY As String
        Property Turma As String
    End Class
#End Region

    Private Source As New List(Of Formula)

    ''' <summary>
    ''' Inheriting Construtor gives every row the header properties too, with IDRelatorio defaulting
    ''' to "EB096".
    ''' </summary>
    Public Class Formula
        Inherits Construtor

        Public Property Dia As String
        Public Property Tempo As String
        Public Property Disciplina As String
        Public Property Professor As String
        Public Property LinhaVermelhor As Boolean
    End Class

    Public Sub New(ByVal preencheConstrutor As Construtor)
        InitializeComponent()
        Me.txtIDRelatorio.Value = preencheConstrutor.IDRelatorio
        Me.txtDataDeXaY.Value = preencheConstrutor.DataDeXaY
        Me.txtTurma.Value = preencheConstrutor.Turma
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub AddSource(ByVal item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each item_ As Formula In item
            AddSource(item_)
        Next
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The imported ToTypedList extension converts the table, and its rows are then appended
        ' one by one.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub

End Class
End Namespace
