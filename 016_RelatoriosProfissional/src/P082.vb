Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P082
    Inherits Telerik.Reporting.Report


#Region "Fonte de dados"
    Public Class Source
        ''' <summary> Dados do relatório </summary>
        Public Property Data As Formula
        ''' <summary> Dados de configuração </summary>
        Public Property Conf As Configuracao
    End Class
    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class
    ''' <summary> Configurações</summary>
    Private ReadOnly ReportConfigs As Configuracao

    Public Class Construtor
        ''' <summary> Nome da Empresa </summary>
        Public Property NomeEscola As String
        ''' <summary> Nome do modulo selecionado pelo aluno </summary>
        Public Property NomeMod As String
        ''' <summary> O ano letivo do aluno. </summary>
        Public Property AnoLetivo As String
        ''' <summary> O nome do aluno actualmente. </summary>
        Public Property NomeAluno As String
        ''' <summary> O nome do curso actualmente. </summary>
        Public Property NomeCurso As String
        ''' <summary> Numero da épica de recuperação </summary>
        Public Property NumEpocaRecuperacao As String
    End Class

    Public Class Formula
        ''' <summary> Código/Nome da Disciplina </summary>
        Public Property Disciplina As String
        ''' <summary> Nome do modulo </summary>
        Public Property NomeModulo As String

        ''' <summary> Ano do modulo em curso </summary>
        Public Property AnoModulo As Integer

        ''' <summary> Codigo do módulo </summary>
        Public Property NumModulo As String
    End Class

    Dim MySource As List(Of Source) = New List(Of Source)
    'Blatantly stolen from:
    'http://www.telerik.com/support/kb/reporting/data-sources/investigating-objectdatasource-events-and-debugging-problems.aspx
    Public Overloads Sub AddSource(items As IEnumerable(Of Formula))
        For Each item In items

            ' Every row holds the same Configuracao reference, the one set in the constructor.
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next

        ' Replaces the designer's ObjectDataSource with this list. A second call appends to the
        ' same list, so earlier rows are kept and printed as well; empty input leaves the report
        ' with no detail rows.
        Me.DataSource = MySource
    End Sub

    Public Overloads Sub AddSource(source As DataTable)
        AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub

    ''' <summary>
    ''' Fills the header texts from dados and keeps conf for the rows that AddSource adds later.
    ''' </summary>
    Sub New(dados As Construtor, conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtAluno.Value = dados.NomeAluno
        txtCurso.Value = dados.NomeCurso
        ' These go in the page header, whose formatting rule hides them on page 1, where the
        ' report header already shows them.
        txtNomeAluno.Value = dados.NomeAluno
        txtNomeCurso.Value = dados.NomeCurso
        txtNomeMod.Value = dados.NomeMod
        txtTituloBoletim.Value = "Boletim de Inscrição (Época de Recuperação) -{0}".FormatWith(dados.NumEpocaRecuperacao)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtAnoLetivo2.Value = dados.AnoLetivo

        ' Same text as txtTituloBoletim; change both together.
        txtTitulo.Value = "Boletim de Inscrição (Época de Recuperação) -{0}".FormatWith(dados.NumEpocaRecuperacao)

        'Guarda as configurações com que o report foi criado
        ReportConfigs = conf
    End Sub

#End Region


End Class
