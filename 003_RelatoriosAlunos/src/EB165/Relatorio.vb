' Prepares a report from one main Formula record plus four lists of DetalhesNotas1.Formula rows.
' Callers fill data through the AddSource and AddSubNotasNSource overloads, which take a single
' item, a sequence or a DataTable; the sequence and table forms funnel into the single-item form.
' SetToReport must be called after filling, to bind everything and set section visibility. The
' constructor applies Utils.SetDadosComuns and stores the report ID, "EB165" by default.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB165
Partial Public Class Relatorio

    ''' <summary>
    ''' Starts as a new Formula, so SetToReport can read its flags even when AddSource is never
    ''' called.
    ''' </summary>
    Dim Source As New Formula

    ''' <summary>
    ''' Four lists of the same row type, one per sub-report. They only grow, keeping duplicates and
    ''' call order.
    ''' </summary>
    Dim SourceSubNotas1 As New List(Of DetalhesNotas1.Formula)
    Dim SourceSubNotas2 As New List(Of DetalhesNotas1.Formula)
    Dim SourceSubNotas3 As New List(Of DetalhesNotas1.Formula)
    Dim SourceSubNotas4 As New List(Of DetalhesNotas1.Formula)

    Public Sub New(Optional IDRelatorio As String = "EB165")
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = IDRelatorio
    End Sub
    Public Sub AddSource(ByVal item As Formula)
        Source = item
    End Sub
    ''' <summary>
    ''' Each element replaces Source in turn, so for rows A, B, C only C stays. An empty sequence
    ''' leaves Source unchanged.
    ''' </summary>
    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))

        For Each it In item : AddSource(it) : Next
    End Sub
    ''' <summary>
    ''' Converts the table with ToTypedList and routes the result through the sequence overload, so
    ''' only the last row is kept.
    ''' </summary>
    Public Sub AddSource(ByVal source As Data.DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub
    Public Sub AddSubNotas1Source(ByVal item As DetalhesNotas1.Formula)
        SourceSubNotas1.Add(item)
    End Sub

    Public Sub AddSubNotas1Source(ByVal item As IEnumerable(Of DetalhesNotas1.Formula))

        For Each it In item : AddSubNotas1Source(it) : Next
    End Sub

    Public Sub AddSubNotas1Source(ByVal source As Data.DataTable)
        AddSubNotas1Source(source.ToTypedList(Of DetalhesNotas1.Formula))
    End Sub
    Public Sub AddSubNotas2Source(ByVal item As DetalhesNotas1.Formula)
        SourceSubNotas2.Add(item)
    End Sub

    Public Sub AddSubNotas2Source(ByVal item As IEnumerable(Of DetalhesNotas1.Formula))

        For Each it In item : AddSubNotas2Source(it) : Next
    End Sub

    Public Sub AddSubNotas2Source(ByVal source As Data.DataTable)
        AddSubNotas2Source(source.ToTypedList(Of DetalhesNotas1.Formula))
    End Sub
    Public Sub AddSubNotas3Source(ByVal item As DetalhesNotas1.Formula)
        SourceSubNotas3.Add(item)
    End Sub


    Public Sub AddSubNotas3Source(ByVal item As IEnumerable(Of DetalhesNotas1.Formula))
        For Each it In item : AddSubNotas3Source(it) : Next
    End Sub


    Public Sub AddSubNotas3Source(ByVal source As Data.DataTable)
        AddSubNotas3Source(source.ToTypedList(Of DetalhesNotas1.Formula))
    End Sub

    Public Sub AddSubNotas4Source(ByVal item As DetalhesNotas1.Formula)
        SourceSubNotas4.Add(item)
    End Sub


    Public Sub AddSubNotas4Source(ByVal item As IEnumerable(Of DetalhesNotas1.Formula))
        For Each it In item : AddSubNotas4Source(it) : Next
    End Sub


    Public Sub AddSubNotas4Source(ByVal source As Data.DataTable)
        AddSubNotas4Source(source.ToTypedList(Of DetalhesNotas1.Formula))
    End Sub


    ''' <summary>
    ''' Sections 1, 2 and detail follow flags 2, 3 and 4 of the main record. The first detail list
    ''' has no flag.
    ''' </summary>
    Public Sub SetToReport()
        Relatorio1.DataSource = SourceSubNotas1
        Relatorio2.DataSource = SourceSubNotas2
        Relatorio3.DataSource = SourceSubNotas3
        Relatorio4.DataSource = SourceSubNotas4
        Me.DataSource = Source

        groupHeaderSection1.Visible = Source.Mostra_Detalhes_Notas_2
        groupHeaderSection2.Visible = Source.Mostra_Detalhes_Notas_3
        detail.Visible = Source.Mostra_Detalhes_Notas_4

    End Sub

End Class
End Namespace
