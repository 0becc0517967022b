' Builds a Telerik report whose header and month labels come from a Construtor object and whose
' rows come from a list of Formula records. The constructor must run first: it creates the layout,
' applies shared header data through Utils, then fills the course, class and month text boxes.
' Either AddSource overload then attaches the rows, and a DataTable is converted to Formula
' objects before being bound. The two shared functions turn Double values into strings through
' Utils helpers and need no report instance.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P25
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These text boxes are declared WithEvents so Handles clauses can bind to their events. The
    ''' month-named ones get values in the constructor; the numbered ones are not assigned in this
    ''' class.
    ''' </summary>
    Private WithEvents TextBox166 As Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    Private WithEvents txtSet As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents txtOut As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents txtNov As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents txtDez As Telerik.Reporting.TextBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents txtJan As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents txtFev As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents txtMar As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents txtAbr As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents txtMai As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents txtJun As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents txtJul As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents txtAgo As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent has to come first, because every text box assigned below is created
    ''' there and would be Nothing before it runs.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()

        'Informações de cabeçalho
        Utils.SetDadosComuns(Me)

        ' FormatWith fills the placeholders in order, so NomeCurso "Curso A" and AnoInicioFim "Y"
        ' give "Curso A - Y".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
        txtNomeMod.Value = dados.NomeRelatorio


        ' The month boxes run from Set through Ago, September to August. The property Stm feeds
        ' txtSet.
        txtSet.Value = dados.Stm
        txtOut.Value = dados.Out
        txtNov.Value = dados.Nov
        txtDez.Value = dados.Dez
        txtJan.Value = dados.Jan
        txtFev.Value = dados.Fev
        txtMar.Value = dados.Mar
        txtAbr.Value = dados.Abr
        txtMai.Value = dados.Mai
        txtJun.Value = dados.Jun
        txtJul.Value = dados.Jul
        txtAgo.Value = dados.Ago

    End Sub

    ''' <summary>
    ''' Each item in the sequence becomes one data row. Calling this again replaces the earlier
    ''' source.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' ToTypedList turns the table rows into Formula objects, and the call then goes to the
        ' enumerable overload so both paths set DataSource the same way.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' This passes True to the Utils helper and returns its string unchanged.
    ''' </summary>
    Public Shared Function VerificaT(source As Double) As String
        Return Utils.DoubleToStringPreencheVazio(source, True)
    End Function

    ''' <summary>
    ''' This differs from VerificaT only in the helper it calls, the one named for two decimal
    ''' places, and it also passes True.
    ''' </summary>
    Public Shared Function VerificaDados(source As Double) As String
        Return Utils.DoubleToStringPreencheVazio2CasasDecimais(source, True)
    End Function

    ''' <summary>
    ''' Carries the header strings and the twelve month labels the constructor copies into the
    ''' report.
    ''' </summary>
    Public Class Construtor
        Public Property RelatorioExcel As Boolean = False
        Public Property Stm As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String
        Public Property Jan As String
        Public Property Fev As String
        ''' <summary>
        ''' Abr comes before Mar here, but the constructor assigns each month by name, so
        ''' declaration order has no effect.
        ''' </summary>
        Public Property Abr As String
        Public Property Mar As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property NomeRelatorio As String
        Public Property AnoInicioFim As String
    End Class

    Partial Public Class Formula
        Public Property Docente As String
        Public Property T1 As Double
        Public Property T2 As Double
        Public Property T3 As Double
        Public Property T4 As Double
        Public Property T5 As Double
        Public Property T6 As Double
        Public Property T7 As Double
        Public Property T8 As Double
        Public Property T9 As Double
        Public Property T10 As Double
        Public Property T11 As Double
        Public Property T12 As Double
        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double
        ''' <summary>
        ''' These totals are stored as given. Nothing in this class sums T1 to T12 or H1 to H12 into
        ''' them.
        ''' </summary>
        Public Property TTotal As Double
        Public Property HTotal As Double

    End Class

End Class
