Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P091
    Inherits Telerik.Reporting.Report
    Private ReadOnly ReportConfigs  As Profissional.P091.Configuracao
    Private MySource As List(Of P091.Source) = New List(Of P091.Source)()
#Region "Construtor e Sources"

    ''' <summary>
    ''' Utilizar esta propriedade para montar uma lista de objetos de qualquer tipo para este Relatório
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class


    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class
    ''' <summary>
    ''' Construtor do relatório. Permite instanciá-lo passando as variáveis necessárias 
    ''' para montá-lo.
    ''' </summary>
    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
    End Class

    ''' <summary>
    ''' Property names must match the designer expressions =Fields.Data.Tempo, Disciplina and
    ''' Professor; renaming one breaks that column's binding.
    ''' </summary>
    Public Class Formula
        Public Property Tempo As String
        Public Property Disciplina As String
        Public Property Professor As String
    End Class

    ''' <summary>
    ''' Construtor público para instanciar este relatório
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(dados As Construtor, conf As Configuracao)
        ' Isso chama o método InitializeComponent() necessário para o 
        ' suporte ao design do Telerik Reporting. Não remova esta linha.
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the text boxes set below.
        Utils.SetDadosComuns(Me)
        ' An empty course or year still prints the separator, so "A" and "" give "A - ".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtDataDeXaY.Value = dados.DataDeXaY
        txtNomeMod.Value = dados.NomeMod
        txtNomeTurma.Value = dados.NomeTurma
        ReportConfigs = conf
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items
            ' Every row shares the one Configuracao given to the constructor.
            MySource.Add(New Source() With {.Conf = ReportConfigs, .Data = item})
        Next
        ' Replaces the ObjectDataSource set in the designer with the accumulated list. Rows from
        ' earlier calls stay, so calling this twice prints both sets.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

#End Region
End Class
