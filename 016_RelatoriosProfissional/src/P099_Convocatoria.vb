' Renders a convocation report: one Formula instance, set as the report's data source, supplies
' the header fields, while agenda rows of OrdemTrabalhos.Formula accumulate in a shared list bound
' to the OrdemTrabalhos1 item.
Imports MilaLia.Core.Extensions.Data

Partial Public Class P099_Convocatoria : Inherits Telerik.Reporting.Report

    Public Class Formula
        Public Property MostraLicenciamento As Boolean
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property TipoConvocatoria As String
        Public Property DataReuniao As String
        Public Property HorasReuniao As String
        Public Property NomeEscola As String
        Public Property Freguesia As String
        Public Property DataPorExtenso As String
        Public Property CargoDireccao As String
        Public Property Turma As String
        Public Property IDRelatorio As String = "EB099_cv"


    End Class

    Public Sub New()
        InitializeComponent()

        'Dados comuns do relatório
        Call Utils.SetDadosComuns(Me)

        ' Binding the list instance itself lets rows added after construction reach this item
        ' without rebinding.
        Me.OrdemTrabalhos1.DataSource = Me.Linhas

    End Sub

    Public Sub AddRow(item As OrdemTrabalhos.Formula)
        Linhas.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of OrdemTrabalhos.Formula))
        Linhas.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Each DataTable row becomes a typed item and is appended after any rows already added.
        AddRows(source.ToTypedList(Of OrdemTrabalhos.Formula))
    End Sub

    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub


    Private Property Linhas As New List(Of OrdemTrabalhos.Formula)

End Class
