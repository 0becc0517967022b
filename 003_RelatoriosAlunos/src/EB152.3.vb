' Loads student records into this Telerik report: each Formula item is wrapped in a Source and
' appended to MySource, which then becomes the report's DataSource. The DataTable overload
' converts its rows into a typed Formula list and passes them to the enumerable overload, so both
' paths share the same steps. MySource is never cleared here, so repeated calls add to the rows
' bound earlier. The nested classes hold the per-row data, display flags and fixed text slots.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Adiciona Itens ao DataSource
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' With an empty input no rows are added, but the font step and the DataSource assignment
        ' below still run.
        For Each i In items
            ' Conf is left as Nothing, so anything that reads a row's Conf gets no Configuracao
            ' from this method.
            MySource.Add(New Source With {.Data = i})
        Next
        ' A new DecreaseFontSize is built on every call, so calling AddSource twice registers
        ' txtMod again.
        Dim DecreaseFonte As New DecreaseFontSize(Me)
        DecreaseFonte.AddTextBox("txtMod", 4, 2)

        ' The assignment comes after the loop, so the report is bound to the complete list.
        Me.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Adiciona Itens ao DataSource
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        ' The row conversion uses the ToTypedList extension from the imported data namespace.
        AddSource(source.ToTypedList(Of Formula))
    End Sub
#Region "Sub Classes"
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Configuracao
        ''' <summary>
        ''' All four flags start as False.
        ''' </summary>
        Property EscondeData As Boolean = False
        Property EscondeDiretor As Boolean = False
        Property EscondeDT As Boolean = False
        Property EscondeSecretario As Boolean = False
    End Class

    Public Class Disciplina
        ''' <summary>
        ''' The slots are numbered 3 to 45, which gives 43 string properties.
        ''' </summary>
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
        Public Property Disciplina16 As String
        Public Property Disciplina17 As String
        Public Property Disciplina18 As String
        Public Property Disciplina19 As String
        Public Property Disciplina20 As String
        Public Property Disciplina21 As String
        Public Property Disciplina22 As String
        Public Property Disciplina23 As String
        Public Property Disciplina24 As String
        Public Property Disciplina25 As String
        Public Property Disciplina26 As String
        Public Property Disciplina27 As String
        Public Property Disciplina28 As String
        Public Property Disciplina29 As String
        Public Property Disciplina30 As String
        Public Property Disciplina31 As String
        Public Property Disciplina32 As String
        Public Property Disciplina33 As String
        Public Property Disciplina34 As String
        Public Property Disciplina35 As String
        Public Property Disciplina36 As String
        Public Property Disciplina37 As String
        Public Property Disciplina38 As String
        Public Property Disciplina39 As String
        Public Property Disciplina40 As String
        Public Property Disciplina41 As String
        Public Property Disciplina42 As String
        Public Property Disciplina43 As String
        Public Property Disciplina44 As String
        Public Property Disciplina45 As String
    End Class

    Partial Public Class Modulo
        Public Property Modulo3 As String
        Public Property Modulo4 As String
    End Class

#End Region

End Class
End Namespace
