Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections.Generic

Namespace Relatorios.Alunos
Partial Public Class EB118

    Public Sub New(ByVal dados As Construtor)
        ' Esta chamada é exigida pela Criador de Relatórios.
        InitializeComponent()

        ' Adicione quaisquer inicializações depois da chamada InitializeComponent().
        SetDadosComuns(Me)
        txtDataDeXaY.Value = dados.DataDeXaY
        txtProfessor.Value = dados.Professor
        txtIDRelatorio.Value = dados.IDRelatorio

    End Sub

    Private Property ListaSource As New List(Of Formula)

#Region "SETUP DA PROPRIEDADE DATASOURCE"

    ''' <summary>
    ''' Esta classe foi criada para padronizar o grid do relatório. Para adicionar
    ''' algum valor, basta acrescentar uma propriedade nesta classe
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Construtor

        Public Property IDRelatorio As String

        Public Property DataDeXaY As String

        Public Property Professor As String

    End Class

    ''' <summary>
    ''' Esta classe replica os dados presentes no relatório.
    ''' Usando uma lista para criar os registros do relatório.
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Formula

        ''' <summary>
        ''' Dia, Tempo and Cargo are bound by name in the detail row ({Fields.Dia} etc.), so
        ''' renaming one breaks that column's binding.
        ''' </summary>
        Public Property Dia As String

        Public Property Tempo As String

        Public Property Cargo As String

    End Class

    Public Overloads Sub AddSource(item As IEnumerable(Of Formula))

        ' Passing Nothing throws NullReferenceException; an empty sequence adds nothing.
        For Each i As Formula In item
            Me.AddSource(i)
        Next

    End Sub

    Public Overloads Sub AddSource(ByVal source As Formula)
        Me.ListaSource.Add(source)
    End Sub

    Public Overloads Sub SetToReport()
        ' Replaces the designer's ObjectDataSource1 with the accumulated list; without this call
        ' the added rows never reach the report.
        Me.DataSource = Me.ListaSource
    End Sub

#End Region

End Class
End Namespace
