Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Collections
Imports MilaLia.Core.Extensions.Data

Public Partial Class P120

    Sub New(dados As Construtor)

        'Inicializa variáveis
        _Source = New List(Of Formula)

        'Inicia o componente
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeCursoAnoInicioFim.Value = dados.NomeCurso + " - " + dados.AnoInicioFim
        ' These totals come from the caller, not from the rows. They are in the group footer, so
        ' every school group shows the same overall counts.
        txtNumTurmas.Value = dados.NumTurmas
        txtNumAlunos.Value = dados.NumAlunos
        txtNomeMod.Value = dados.IDRelatorio

        If dados.MostraLicenciamento = False Then
            txtEmpresa.Visible = False
            txtEscolaLicenciada.Visible = False
        End If

    End Sub

    Public Class Construtor
        Property MostraLicenciamento As Boolean
        Property NomeEscola As String
        Property NomeCurso As String
        Property AnoInicioFim As String
        Property AnoLetivo As String
        Property NumTurmas As String
        Property NumAlunos As String
        Property IDRelatorio As String
        Property Empresa As String
        Property EscolaLicenciada As String
    End Class

#Region " Formula "
    ''' <summary>
    ''' Property names must match the report expressions (Fields.Turma, Fields.Escola, and so on).
    ''' Escola is also the grouping key, so renaming one breaks binding or grouping.
    ''' </summary>
    Public Class Formula
        Property Turma As String
        Property Escola As String
        Property Curso As String
        Property DiretorTurma As String
        Property Alunos As String
    End Class
#End Region

#Region " Implementação dos metodos e Props "
    ''' <summary>
    ''' Coleção usada como DataSource, populada com os registros
    ''' </summary>
    Private _Source As List(Of Formula)


    ''' <summary>
    ''' Adiciona o item passado como parametro à coleção existente
    ''' </summary>
    ''' <param name="item"></param>
    ''' <remarks></remarks>
    Public Sub AddRow(item As Formula)
        _Source.Add(item)
    End Sub

    ''' <summary>
    ''' Adiciona os itens passados como parametro à coleção existente
    ''' </summary>
    ''' <param name="items"></param>
    ''' <remarks></remarks>
    Public Sub AddRows(items As IEnumerable(Of Formula))
        _Source.AddRange(items)
    End Sub

    ''' <summary>
    ''' Adiciona os itens passados como parametro à coleção existente
    ''' </summary>
    ''' <param name="source">DataTable com registros a serem adicionados.</param>
    Public Sub AddSource(source As DataTable)
        Me.AddRows(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Define o DataSource
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetToReport()
        ' Call this after all rows are added. Until then the report keeps ObjectDataSource1 from
        ' InitializeComponent, which only supplies the Formula type at design time.
        Me.DataSource = _Source
    End Sub
#End Region
End Class
