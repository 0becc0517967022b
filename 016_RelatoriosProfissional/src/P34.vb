' Builds a Telerik report whose header text comes from a Construtor object at construction time.
' SetCabecalhoDaTabela then fills nineteen column headings, and AddSource binds the detail rows as
' Formula objects, taken either from a sequence or from a DataTable. The object must be
' constructed first, because InitializeComponent creates the text boxes that every later call
' writes into. Headings and data source can then be set in either order before the report is
' rendered. VerificaDados is a shared helper that turns a Double into display text through Utils.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports System.Collections.Generic
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class P34
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fields TextBox17 to TextBox67 are declared WithEvents, so handlers can attach to them;
    ''' txtTurma1 to txtTurma19 receive the first copy of the column headings.
    ''' </summary>
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma1 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma2 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma3 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma4 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma5 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma6 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma7 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma8 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma9 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma10 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma11 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma12 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma13 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma14 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma15 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma16 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma17 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma18 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must run before any Me.txt... assignment, since until then the controls
    ''' are Nothing and each assignment would throw.
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)
        'Required for telerik Reporting designer support
        InitializeComponent()

        ' Called only after the controls exist, passing the whole report so the shared helper can
        ' act on it.
        Utils.SetDadosComuns(Me)

        Me.txtAnoLetivo.Value = dados.AnoLetivo
        ' Joins course name and period with a dash, so NomeCurso "Redes" and AnoInicioFim "1-3"
        ' display as "Redes - 1-3".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtDataDeXaY.Value = dados.DataDeXaY
        Me.txtNomeMod.Value = dados.NomeMod

    End Sub

    ''' <summary>
    ''' Plain carrier for header values; each string is copied into its text box unchanged, so a
    ''' Nothing property leaves that box without a value.
    ''' </summary>
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property NomeMod As String
        Public Property DataDeXaY As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class

    ''' <summary>
    ''' One property per heading column, matched by number to txtTurmaN; properties left unset pass
    ''' Nothing into their boxes.
    ''' </summary>
    Public Class NomeTurma
        Public Property Turma1 As String
        Public Property Turma2 As String
        Public Property Turma3 As String
        Public Property Turma4 As String
        Public Property Turma5 As String
        Public Property Turma6 As String
        Public Property Turma7 As String
        Public Property Turma8 As String
        Public Property Turma9 As String
        Public Property Turma10 As String
        Public Property Turma11 As String
        Public Property Turma12 As String
        Public Property Turma13 As String
        Public Property Turma14 As String
        Public Property Turma15 As String
        Public Property Turma16 As String
        Public Property Turma17 As String
        Public Property Turma18 As String
        Public Property Turma19 As String

    End Class

    ''' <summary>
    ''' Each TurmaN is written to both txtTurmaN and txtTurmaN_1, so the two heading rows always
    ''' match; adding a column means a new property plus both assignments.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal turma As NomeTurma)
        Me.txtTurma1.Value = turma.Turma1
        Me.txtTurma2.Value = turma.Turma2
        Me.txtTurma3.Value = turma.Turma3
        Me.txtTurma4.Value = turma.Turma4
        Me.txtTurma5.Value = turma.Turma5
        Me.txtTurma6.Value = turma.Turma6
        Me.txtTurma7.Value = turma.Turma7
        Me.txtTurma8.Value = turma.Turma8
        Me.txtTurma9.Value = turma.Turma9
        Me.txtTurma10.Value = turma.Turma10
        Me.txtTurma11.Value = turma.Turma11
        Me.txtTurma12.Value = turma.Turma12
        Me.txtTurma13.Value = turma.Turma13
        Me.txtTurma14.Value = turma.Turma14
        Me.txtTurma15.Value = turma.Turma15
        Me.txtTurma16.Value = turma.Turma16
        Me.txtTurma17.Value = turma.Turma17
        Me.txtTurma18.Value = turma.Turma18
        Me.txtTurma19.Value = turma.Turma19

        Me.txtTurma1_1.Value = turma.Turma1
        Me.txtTurma2_1.Value = turma.Turma2
        Me.txtTurma3_1.Value = turma.Turma3
        Me.txtTurma4_1.Value = turma.Turma4
        Me.txtTurma5_1.Value = turma.Turma5
        Me.txtTurma6_1.Value = turma.Turma6
        Me.txtTurma7_1.Value = turma.Turma7
        Me.txtTurma8_1.Value = turma.Turma8
        Me.txtTurma9_1.Value = turma.Turma9
        Me.txtTurma10_1.Value = turma.Turma10
        Me.txtTurma11_1.Value = turma.Turma11
        Me.txtTurma12_1.Value = turma.Turma12
        Me.txtTurma13_1.Value = turma.Turma13
        Me.txtTurma14_1.Value = turma.Turma14
        Me.txtTurma15_1.Value = turma.Turma15
        Me.txtTurma16_1.Value = turma.Turma16
        Me.txtTurma17_1.Value = turma.Turma17
        Me.txtTurma18_1.Value = turma.Turma18
        Me.txtTurma19_1.Value = turma.Turma19
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' Row fields for the detail section; the report reads them by property name from the bound
        ''' objects.
        ''' </summary>
        Public Property NomeDocente As String
        ''' <summary>
        ''' Hours are held as Double, which VerificaDados can turn into display text.
        ''' </summary>
        Public Property HorasTotal As Double
        Public Property HorasTurma1 As Double
        Public Property HorasTurma2 As Double
        Public Property HorasTurma3 As Double
        Public Property HorasTurma4 As Double

    End Class

    ''' <summary>
    ''' Stores the sequence itself as the DataSource rather than a copied list.
    ''' </summary>
    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts each table row into a Formula with ToTypedList and hands the result to the other
    ''' overload, so both inputs end up as the same kind of DataSource.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub
    ''' <summary>
    ''' Being Shared and public, it needs no report instance, so it can be called from outside the
    ''' report object, for example by a report expression; all formatting rules come from
    ''' Utils.DoubleToStringPreencheVazio, called here with True.
    ''' </summary>
    Public Shared Function VerificaDados(ByVal source As Double) As String
        Return Utils.DoubleToStringPreencheVazio(source, True)
    End Function

End Class
