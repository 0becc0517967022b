' Builds a "Pauta de Classificações" report: the constructor fills the header from a Construtor
' object and a flag that says whether absences are shown. Formula rows are collected in a private
' list, and SetToReport hands that list to the report as its data source. The absence flag is kept
' per report in an instance field. When data binding starts, it is copied into a thread-static
' shared flag, which the shared functions GetValor and MostrarFaltas read.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P110_2022
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Partial Public Class Construtor
        ''' <summary>
        ''' When False, the constructor hides the company and licensed-school text boxes.
        ''' </summary>
        Public Property MostraLicenciamento As Boolean
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        ''' <summary>
        ''' Defaults to "P110" unless the caller assigns another value.
        ''' </summary>
        Public Property NomeMod As String = "P110"
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property NomeTurma As String
        Public Property CargoDireccao As String
    End Class

    Public Sub New(ByVal dados As Construtor, mostraFaltas As Boolean)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        '= Ficha identificação
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txt_AnoLec_Periodo.Value = dados.AnoLetivo + "   " + dados.Periodo
        txtCargoDirecao.Value = dados.CargoDireccao
        txtTitutoDT.Value = dados.TituloDT


        ' The class name goes through Utils.ToHtml before it is placed inside the coloured span of
        ' this markup value.
        txtTurma.Value = String.Format("Turma: <span style=""color: #000080"">{0}</span>", Utils.ToHtml(dados.NomeTurma))

        If Not dados.MostraLicenciamento Then
            txtEmpresa.Visible = False
            txtEscolaLicenciada.Visible = False
        End If

        Dim titulo = "Pauta de Classificações"
        ' With False, the title reads "Pauta de Classificações (sem registo de faltas)".
        If Not mostraFaltas Then
            titulo += " (sem registo de faltas)"
        End If

        txtTituloRelatorio.Value = titulo

        ' Stored last, after the title is built from the same argument; this value is what
        ' GetValor and MostrarFaltas return. The report keeps its own copy and puts it back when it
        ' is rendered.
        _mostraFaltas = mostraFaltas
        mostraFaltasDoRelatorio = mostraFaltas
    End Sub

    ''' <summary>
    ''' This per-instance copy keeps each report's own setting, because the shared field holds only
    ''' one value per thread.
    ''' </summary>
    Private mostraFaltasDoRelatorio As Boolean

    Private Sub P110_2022_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        _mostraFaltas = mostraFaltasDoRelatorio
    End Sub

    ''' <summary>
    ''' Returns the absence text unchanged when the flag is set and an empty string otherwise, which
    ''' blanks absence values.
    ''' </summary>
    Public Shared Function GetValor(falta As String) As String
        ' The flag is set again from each report as its rendering begins, on the thread that
        ' renders it, so a report reads its own constructor argument.
        If _mostraFaltas Then
            Return falta
        End If
        Return String.Empty
    End Function

    Public Shared Function MostrarFaltas() As Boolean
        Return _mostraFaltas
    End Function

    ''' <summary>
    ''' On a thread where no report has set it, the value is False.
    ''' </summary>
    <ThreadStatic> Private Shared _mostraFaltas As Boolean

    Public Sub AddRow(item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    ''' <summary>
    ''' Each DataTable row is converted to a Formula by ToTypedList and appended after any rows
    ''' already added.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub SetToReport()
        ' In this class, the collected rows reach the report only through this assignment.
        Me.DataSource = Me.Source
    End Sub

    Private Source As New List(Of Formula)

End Class
