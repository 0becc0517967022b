' Builds a Telerik report whose header text boxes are filled from a Construtor and whose detail
' rows come from Formula objects. The constructor runs the designer setup first, then the shared
' report settings, and only then assigns header values, because the text boxes exist only after
' InitializeComponent. Rows are supplied afterwards through AddSource, either as Formula objects
' or as a DataTable converted into them. Each Formula carries seven numbered groups of T, H and D
' values and exposes their sums.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P61
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtMes1 As Telerik.Reporting.TextBox
    Private WithEvents txtMes2 As Telerik.Reporting.TextBox
    Private WithEvents txtMes3 As Telerik.Reporting.TextBox
    Private WithEvents txtMes4 As Telerik.Reporting.TextBox
    Private WithEvents txtmes5 As Telerik.Reporting.TextBox
    Private WithEvents txtMes6 As Telerik.Reporting.TextBox
    Private WithEvents txtMes7 As Telerik.Reporting.TextBox

    Public Sub New(ByVal dados As Construtor)

        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        ' Aplica configurações comuns aos relatórios
        Utils.SetDadosComuns(Me)

        ' The course name and the start/end text are joined with a spaced dash, e.g. NomeCurso "A"
        ' and AnoInicioFim "B" give "A - B".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtMesXaMesY.Value = dados.MesXaMesY
        ' The seven month captions line up with the seven numbered T/H/D groups in Formula, so
        ' Mes3 heads the columns fed by T3, H3 and D3.
        txtMes1.Value = dados.Mes1
        txtMes2.Value = dados.Mes2
        txtMes3.Value = dados.Mes3
        txtMes4.Value = dados.Mes4
        txtmes5.Value = dados.Mes5
        txtMes6.Value = dados.Mes6
        txtMes7.Value = dados.Mes7

        txtNomeMod.Value = dados.NomeMod

    End Sub

#Region "Sources"

    ''' <summary>
    ''' Assigning DataSource replaces whatever was bound before, so when AddSource is called more
    ''' than once only the last call's rows appear.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))

        Me.DataSource = items

    End Sub

    ''' <summary>
    ''' Each DataTable row is mapped to a Formula through ToTypedList, and the list is handed to the
    ''' other overload, so both entry points bind the same row type.
    ''' </summary>
    Public Sub AddSource(source As DataTable)

        Me.AddSource(source.ToTypedList(Of Formula)())

    End Sub

#End Region

    Public Class Construtor
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property Mes1 As String
        Public Property Mes2 As String
        Public Property Mes3 As String
        Public Property Mes4 As String
        Public Property Mes5 As String
        Public Property Mes6 As String
        Public Property Mes7 As String
        Public Property MesXaMesY As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class

    ''' <summary>
    ''' One instance is one detail row: an Aluno plus a T, H and D value for each of the seven
    ''' numbered groups.
    ''' </summary>
    Public Class Formula
        Public Property Aluno As String
        Public Property T1 As Double
        Public Property H1 As Double
        Public Property D1 As Double
        Public Property T2 As Double
        Public Property H2 As Double
        Public Property D2 As Double
        Public Property T3 As Double
        Public Property H3 As Double
        Public Property D3 As Double
        Public Property T4 As Double
        Public Property H4 As Double
        Public Property D4 As Double
        Public Property T5 As Double
        Public Property H5 As Double
        Public Property D5 As Double
        Public Property T6 As Double
        Public Property H6 As Double
        Public Property D6 As Double
        Public Property T7 As Double
        Public Property H7 As Double
        Public Property D7 As Double

        ''' <summary>
        ''' The sum is recalculated on every read rather than stored; with T1 = 2, T2 = 3 and T3
        ''' through T7 at 0, Total_T is 5.
        ''' </summary>
        Public ReadOnly Property Total_T As Double
            Get
                Return T1 + T2 + T3 + T4 + T5 + T6 + T7
            End Get
        End Property

        Public ReadOnly Property Total_D As Double
            Get
                Return D1 + D2 + D3 + D4 + D5 + D6 + D7
            End Get
        End Property

        Public ReadOnly Property Total_H As Double
            Get
                Return H1 + H2 + H3 + H4 + H5 + H6 + H7
            End Get
        End Property
    End Class

End Class
