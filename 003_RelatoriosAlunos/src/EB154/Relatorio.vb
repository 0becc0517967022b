' Builds the EB154 student report: the constructor fills the header text boxes from a Construtor,
' seeds the main row list with one empty Formula, caches Formula's properties by name, and binds
' the two subreports to their own lists. The AddSource overloads funnel DataTables and sequences
' into the single-item overload, which merges only the first row into the seed and appends the
' rest. The main report gets its data only when SetToReport is called, so rows should be added
' before then.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data
Imports System.Reflection

Namespace Relatorios.Alunos.EB154
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report


#Region "Propriedades do relatório"
    Private Source As New List(Of Formula)
    Private SourceSub1Report As New List(Of Relatorios.Alunos.Sub1.Formula)
    Private SourceSub2Report As New List(Of Relatorios.Alunos.Sub2.Formula)
    Private PropertieInfos As New Dictionary(Of String, PropertyInfo)
    ''' <summary>
    ''' Stays False until the first AddSource row has been merged into the seed row.
    ''' </summary>
    Private PrimeiroItemCompleto As Boolean
#End Region

#Region "Construtores"
    Public Sub New(ByVal preencheConstrutor As Construtor)
        ' Obrigatório para o suporte do Windows Forms Designer
        InitializeComponent()

        Utils.SetDadosComuns(Me)


        With preencheConstrutor
            Me.txt_AnoLetivo.Value = .AnoLetivo
            Me.txt_NumAlunosComOco.Value = "Nº total de alunos envolvidos em ocorrências disciplinares  - " & .NumAlunosComOcorrenciasDisciplinares
            Me.txtAnoTurma.Value = .Ano & " - " & .Turma
            Me.txtEscola.Value = .Escola
            Me.txtIDRelatorio.Value = .IDRelatorio
            Me.txtObservacoes.Value = .Observacoes

        End With

        ' The first row AddSource is given is merged into this one.
        Source.Add(New Formula())
        ' Name-keyed property cache, read only by CompletaDadosPrimeroItem.
        PropertieInfos = GetType(Formula).GetProperties().ToDictionary(Function(k) k.Name, Function(v) v)

        ' The subreports are bound here at construction, unlike the main report, which is bound by
        ' SetToReport.
        Relatorio1.DataSource = SourceSub1Report
        Relatorio2.DataSource = SourceSub2Report

    End Sub


#End Region

#Region "Métodos públicos"
    Public Sub AddSource(ByVal item As Formula)
        ' Example: after three calls, Source holds three rows (the merged seed plus two appended),
        ' not four.
        If PrimeiroItemCompleto Then
            Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If
    End Sub
    Public Sub AddSource(ByVal item As System.Collections.Generic.IEnumerable(Of Formula))
        For Each i As Formula In item
            AddSource(i)
        Next
    End Sub
    ''' <summary>
    ''' Converts the table to typed rows and sends each through the single-item path, so the table's
    ''' first row is also merged.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub AddSub1Source(ByVal source As Relatorios.Alunos.Sub1.Formula)
        SourceSub1Report.Add(source)
    End Sub
    Public Sub AddSub1Source(ByVal item As System.Collections.Generic.IEnumerable(Of Relatorios.Alunos.Sub1.Formula))
        For Each i As Relatorios.Alunos.Sub1.Formula In item
            AddSub1Source(i)

        Next
    End Sub
    Public Sub AddSub1Source(ByVal source As DataTable)
        AddSub1Source(source.ToTypedList(Of Relatorios.Alunos.Sub1.Formula)())
    End Sub

    Public Sub AddSub2Source(ByVal source As Relatorios.Alunos.Sub2.Formula)
        SourceSub2Report.Add(source)
    End Sub
    Public Sub AddSub2Source(ByVal item As System.Collections.Generic.IEnumerable(Of Relatorios.Alunos.Sub2.Formula))
        For Each i As Relatorios.Alunos.Sub2.Formula In item
            AddSub2Source(i)
        Next
    End Sub
    Public Sub AddSub2Source(ByVal source As DataTable)
        AddSub2Source(source.ToTypedList(Of Relatorios.Alunos.Sub2.Formula)())
    End Sub


    Public Sub SetToReport()
        Me.DataSource = Source

    End Sub

#End Region

#Region "Métodos privados"

    ''' <summary>
    ''' Non-null values overwrite the seed. A Nothing String is skipped, but a value-type property
    ''' such as an Integer 0 is never Nothing, so it is always copied.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)
        For Each v As KeyValuePair(Of String, PropertyInfo) In PropertieInfos

            ' Properties without both a getter and a setter are skipped, because the
            ' GetValue/SetValue pair below needs both.
            If Not v.Value.CanRead Then Continue For
            If Not v.Value.CanWrite Then Continue For

            Dim valueItem = v.Value.GetValue(item, Nothing)

            If valueItem Is Nothing Then Continue For

            v.Value.SetValue(Source.First, valueItem, Nothing)

        Next
    End Sub

#End Region
End Class
End Namespace
