Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Returns the absence value unchanged when absences are shown, otherwise an empty string, so
    ''' the absence cells print blank. The flag is set again from each report as its rendering
    ''' begins, on the thread that renders it, so it reflects the report being rendered.
    ''' </summary>
    Public Shared Function GetValor(falta As String) As String
        If (MostraFaltas) Then
            Return falta
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Shared like GetValor, so it is callable without a report instance and reads the same
    ''' flag.
    ''' </summary>
    Public Shared Function MostrarFaltas() As Boolean
        Return MostraFaltas
    End Function

    ''' <summary>
    ''' Header values for the sheet. NomeMod defaults to "P110" unless the caller sets it.
    ''' </summary>
    Public Class Construtor
        Public Property MostraLicenciamento As Boolean
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String = "P110"
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property NomeTurma As String
        Public Property CargoDireccao As String
        Public Property TituloDT As String
    End Class


    ''' <summary>
    ''' exibirFaltas picks the title and sets the absence flag, which the report puts back as its
    ''' rendering begins.
    ''' </summary>
    Public Sub New(dados As Construtor, exibirFaltas As Boolean)
        InitializeComponent()

        ' Setup nos dados comuns considerando a designer do relatório
        Utils.SetDadosComuns(Me)

        ' For example, "Informática" and "2022-2025" give "Informática - 2022-2025".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        ' Three spaces separate year and period. VB's + treats a Nothing string as empty, so a
        ' missing period leaves only the year and trailing spaces.
        txt_AnoLec_Periodo.Value = dados.AnoLetivo + "   " + dados.Periodo
        txtCargoDirecao.Value = dados.CargoDireccao
        txtTitutoDT.Value = dados.TituloDT
        ' The span colours only the class name. The "Turma:" label keeps the default colour.
        txtTurma.Value = String.Format("Turma: <span style=""color: #000080"">{0}</span>", Utils.ToHtml(dados.NomeTurma))

        ' This only hides the lines. When the flag is True they keep their designer visibility.
        If (Not dados.MostraLicenciamento) Then
            txtEmpresa.Visible = False
            txtEscolaLicenciada.Visible = False
        End If

        Dim tituloRelatorio As String = "Pauta de Classificações"
        If (Not exibirFaltas) Then
            tituloRelatorio = "Pauta de Classificações (sem registo de faltas)"
        End If

        txtTituloRelatorio.Value = tituloRelatorio

        ' This is set last, after the title. A report built afterwards overwrites it, so the
        ' report keeps its own copy and puts it back when it is rendered.
        MostraFaltas = exibirFaltas
        mostraFaltasDoRelatorio = exibirFaltas
    End Sub

    Private mostraFaltasDoRelatorio As Boolean

    Private Sub P110_2022_UFCD_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        MostraFaltas = mostraFaltasDoRelatorio
    End Sub

    Public Sub AddRow(item As Formula)
        Source.Add(item)
    End Sub

    ''' <summary>
    ''' Rows are appended. Earlier calls to AddRow, AddRows or AddSource are kept, so duplicates
    ''' accumulate.
    ''' </summary>
    Public Sub AddRows(items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    ''' <summary>
    ''' Each table row becomes a Formula and is appended through AddRows.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Nothing in this class binds Source to the report until this runs.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
    End Sub

    Public Source As New List(Of Formula)

End Class
