' Builds a Telerik report that lists one row per student with twelve pairs of numeric values (T
' and H) and a total for each series. The table's month column headers run from September through
' August. The constructor fills the header from a Construtor object: school year and class, report
' ID and footer image. SetCabecalhoDaTabela then sets the twelve month column captions from a
' CabecalhoMes. AddSource binds the rows, given either as Formula objects or as a DataTable
' converted to Formula objects. Create the report first, then set the captions and the source
' before it renders.
Imports System.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB087
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The twelve month text boxes are declared out of calendar order, but SetCabecalhoDaTabela
    ''' assigns each one by name, so their declaration order does not matter.
    ''' </summary>
    Private WithEvents txtSetembro As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtOutubro As Telerik.Reporting.TextBox
    Private WithEvents txtNovembro As Telerik.Reporting.TextBox
    Private WithEvents txtJaneiro As Telerik.Reporting.TextBox
    Private WithEvents txtDezembro As Telerik.Reporting.TextBox
    Private WithEvents txtFevereiro As Telerik.Reporting.TextBox
    Private WithEvents txtMarco As Telerik.Reporting.TextBox
    Private WithEvents txtAbril As Telerik.Reporting.TextBox
    Private WithEvents txtMaio As Telerik.Reporting.TextBox
    Private WithEvents txtJunho As Telerik.Reporting.TextBox
    Private WithEvents txtJulho As Telerik.Reporting.TextBox
    Private WithEvents txtAgosto As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Public Sub New(ByVal dados As Construtor)
        MyBase.New()
        Me.InitializeComponent()

        ' Utils.SetDadosComuns runs before the report-specific values below, so any of these
        ' controls it also sets are overwritten by the assignments that follow.
        Utils.SetDadosComuns(Me)
        ' Joins the school year and the class with vbNewLine, so they show on two lines in one
        ' text box: AnoLetivo "A" and Turma "B" display as "A" above "B".
        txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, vbNewLine, dados.Turma)
        txtIDRelatorio.Value = dados.IDRelatorio
        PictureBox2.Value = dados.ImagemRodape

        Return
    End Sub

    ''' <summary>
    ''' Copies each caption unchanged into its column header. A property left unset on the
    ''' CabecalhoMes gives that header a Nothing value.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal mes As CabecalhoMes)
        txtSetembro.Value = mes.Setm
        txtOutubro.Value = mes.Out
        txtNovembro.Value = mes.Nov
        txtDezembro.Value = mes.Dez
        txtJaneiro.Value = mes.Jan
        txtFevereiro.Value = mes.Fev
        txtMarco.Value = mes.Mar
        txtAbril.Value = mes.Abr
        txtMaio.Value = mes.Mai
        txtJunho.Value = mes.Jun
        txtJulho.Value = mes.Jul
        txtAgosto.Value = mes.Ago

        Return
    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of EB087.Formula))

        ' Replaces any earlier data source, so only the last AddSource call takes effect. Each
        ' item becomes one detail row.
        Me.DataSource = items
        Return
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table rows to Formula objects with the ToTypedList extension, then passes
        ' them to the IEnumerable overload, so both overloads end in the same binding.
        Me.AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Class Construtor

        Public Sub New()
            With Me
                ' Sets defaults that a caller may override after construction. IDRelatorio is
                ' copied to txtIDRelatorio, and ImagemRodape is copied to the footer picture box.
                .IDRelatorio = "EB087"
                .isCEF = True
            End With
            Return
        End Sub

        Public Property IDRelatorio As String

        Public Property ImagemRodape As Image

        Public Property AnoLetivo As String

        Public Property Turma As String

        Public Property isCEF As Boolean
    End Class

    Public Class CabecalhoMes
        Public Property Setm As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String
        Public Property Jan As String
        Public Property Fev As String
        Public Property Mar As String
        Public Property Abr As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String
    End Class

    Public Class Formula
        Public Property Aluno As String
        Public Property T1 As Double
        Public Property H1 As Double
        Public Property T2 As Double
        Public Property H2 As Double
        Public Property T3 As Double
        Public Property H3 As Double
        Public Property T4 As Double
        Public Property H4 As Double
        Public Property T5 As Double
        Public Property H5 As Double
        Public Property T6 As Double
        Public Property H6 As Double
        Public Property T7 As Double
        Public Property H7 As Double
        Public Property T8 As Double
        Public Property H8 As Double
        Public Property T9 As Double
        Public Property H9 As Double
        Public Property T10 As Double
        Public Property H10 As Double
        Public Property T11 As Double
        Public Property H11 As Double
        Public Property T12 As Double
        Public Property H12 As Double

        Public ReadOnly Property TotalHoras_T As Double
            Get
                ' Recomputed on every read rather than stored, so it always matches the current T
                ' values. For example, T1 = 2, T2 = 1.5 and the rest 0 give 3.5.
                Return Me.T1 + Me.T2 + Me.T3 + Me.T4 + Me.T5 + Me.T6 + Me.T7 + Me.T8 + Me.T9 + Me.T10 + Me.T11 + Me.T12
            End Get
        End Property

        Public ReadOnly Property TotalHoras_H As Double
            Get
                ' Works the same way as TotalHoras_T but over H1 to H12. For example, H3 = 4 and
                ' the others 0 give 4.
                Return Me.H1 + Me.H2 + Me.H3 + Me.H4 + Me.H5 + Me.H6 + Me.H7 + Me.H8 + Me.H9 + Me.H10 + Me.H11 + Me.H12
            End Get
        End Property

    End Class


End Class
End Namespace
