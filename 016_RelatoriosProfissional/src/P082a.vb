' Builds a Telerik recovery-period enrollment bulletin report. The constructor fills the header
' text boxes from a Construtor object, shows or hides six text boxes with a single flag, and keeps
' the Configuracao. AddSource then wraps each Formula row together with that stored configuration
' in a Source object and binds the list as the report's DataSource. The DataTable overload
' converts the table's rows to Formula objects first.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P082a
Inherits Telerik.Reporting.Report

    Private ReadOnly ReportConfigs As Configuracao
    Private MySource As New List(Of Source)

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' NumEpocaRecuperacao is put in place of {0}, so "2" gives a title ending in "-  2".
        txtTitulo.Value = "Boletim de Inscrição (Época de Recuperação) -  {0}".FormatWith(dados.NumEpocaRecuperacao)

        txtAluno.Value = dados.NomeAluno
        txtAnoLectivo.Value = dados.AnoLetivo

        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtTituloBoletim.Value = "Boletim de Inscrição (Época de Recuperação) -  {0}".FormatWith(dados.NumEpocaRecuperacao)
        Me.txtCurso.Value = dados.NomeCurso
        Me.txtNomeCurso.Value = dados.NomeCurso
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeAluno.Value = dados.NomeAluno

        ' MostraHoraData shows or hides all six of these boxes together.
        Me.TextBox12.Visible = dados.MostraHoraData
        Me.TextBox13.Visible = dados.MostraHoraData
        Me.TextBox14.Visible = dados.MostraHoraData
        Me.TextBox6.Visible = dados.MostraHoraData
        Me.TextBox7.Visible = dados.MostraHoraData
        Me.TextBox8.Visible = dados.MostraHoraData

        ' Every Source built by AddSource shares this configuration instance.
        ReportConfigs = conf
    End Sub

#Region "Dados do construtor e configuracao"
    Public Class Construtor
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeAluno As String
        Public Property NomeCurso As String
        Public Property NumEpocaRecuperacao As String
        Public Property MostraHoraData As Boolean
    End Class
    Public Class Formula
        Public Property Disciplina As String
        Public Property NomeModulo As String
        Public Property AnoModulo As String
        Public Property HoraProva As String
        Public Property SalaProva As String
        Public Property DataProva As String
        Public Property NumModulo As String
    End Class
    Public Class Source
        Public Property Data() As Formula
        Public Property Conf() As Configuracao
    End Class
    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
    End Class
#End Region

    ''' <summary>
    ''' MySource is never cleared, so repeated calls add to the rows already bound.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item In items
            MySource.Add(New Source() With {
                        .Conf = Me.ReportConfigs,
                        .Data = item
                        })
        Next

        Me.DataSource = MySource
    End Sub
    ''' <summary>
    ''' ToTypedList maps the table rows to Formula before they go through the other overload.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula)())
    End Sub

End Class
