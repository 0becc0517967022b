' Builds a Telerik report whose data comes from one shared Formula object in Source, holding
' school contact details, report settings and a list of Parametros rows. The constructor fills
' Source from its arguments and from DadosComuns.Escola. Callers then set the table header with
' SetCabecalhoDaTabela and add rows one at a time, as a sequence or from a DataTable. SetToReport
' is the step that binds Source as the report's DataSource.
Imports MilaLia.Core.Extensions.Data
Imports Relatorios.Alunos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB115
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox186 As Telerik.Reporting.TextBox
    Private WithEvents TextBox187 As Telerik.Reporting.TextBox
    Private WithEvents TextBox188 As Telerik.Reporting.TextBox
    Private WithEvents TextBox189 As Telerik.Reporting.TextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents TextBox191 As Telerik.Reporting.TextBox
    Private WithEvents TextBox192 As Telerik.Reporting.TextBox
    Private WithEvents TextBox193 As Telerik.Reporting.TextBox
    Private WithEvents TextBox194 As Telerik.Reporting.TextBox
    Private WithEvents TextBox195 As Telerik.Reporting.TextBox
    Private WithEvents TextBox104 As Telerik.Reporting.TextBox
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' School name, logo, address, phone, fax and email always come from DadosComuns.Escola, while
    ''' the other report fields come from these arguments.
    ''' </summary>
    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal turma As String, ByVal cicloEnsino As String, ByVal dl As String, ByVal disciplina As String, ByVal ano As String, ByVal pinta As PintarColunas)
        MyBase.New()

        'Esta chamada requerida pelo Telerik Reporting Designer.
        Me.InitializeComponent()
        'adicione as informações do relatório de qualquer inicializador do componente.
        Dim pintar As PintarColunas() = New PintarColunas() {New PintarColunas()}
        ' pinta is passed to FillPropertiesValues with a new one-element array, and that array's
        ' first element becomes Source.Pintar.
        Utils.FillPropertiesValues(pinta, pintar, Nothing)
        Source = New Formula With {
            .NomeEscola = DadosComuns.Escola.Nome,
            .ImagemEscola = DadosComuns.Escola.ImagemCentro,
            .IDRelatorio =
                idrelatorio,
            .MoradaEscola = DadosComuns.Escola.Morada,
            .TelfEscola = DadosComuns.Escola.Telefone,
            .FaxEscola = DadosComuns.Escola.Fax,
            .EmailEscola = DadosComuns.Escola.Email,
            .AnoLetivo = anoLetivo,
            .Turma = turma,
            .CicloEnsino = cicloEnsino,
            .DL = dl,
            .Disciplina = disciplina,
            .Ano = ano,
            .Pintar = pintar.First()
        }

        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Fills Source.Parametro from item, with a String type and EMPTY_VALUE passed in the tuple,
    ''' and then fills it again from Source.Pintar.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Parametros)
        Utils.FillPropertiesValues(item, Source.Parametro,
                                   Tuple.Create(Of Type, Object)(GetType(String), EMPTY_VALUE))
        Utils.FillPropertiesValues(Source.Pintar, Source.Parametro, Nothing)
    End Sub

    ''' <summary>
    ''' Rows are appended in call order after any rows already in Source.Parametro.
    ''' </summary>
    Public Sub AddRow(ByVal item As Formula.Parametros)
        Source.Parametro.Add(item)
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Parametros))
        Source.Parametro.AddRange(items)
    End Sub

    ''' <summary>
    ''' ToTypedList turns the DataTable into a list of Formula.Parametros, which is then appended to
    ''' the rows.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        Me.AddRows(source.ToTypedList(Of Formula.Parametros))
    End Sub


    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub
End Class
End Namespace
