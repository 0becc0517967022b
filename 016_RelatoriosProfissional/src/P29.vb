' Builds a Telerik report that shows one row per course, with five groups of numbers beside five
' subject headings. The constructor runs the designer setup and shared settings, then fills the
' module name and the course line from a Construtor. SetCabecalhoDaTabela fills the headings, and
' AddSource binds the rows, either directly or from a DataTable. VerificaDados turns one number
' into the text shown for it.
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions


Partial Public Class P29
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must run first because it creates the text boxes set below. With
    ''' NomeCurso "Curso A" and AnoInicioFim "A1", the course line reads "Curso A - A1".
    ''' </summary>
    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)

    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal disciplina As Disciplinas)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5

        ' The same five names go into a second set of heading boxes, so both sets always show the
        ' same subjects in the same order.
        txtDisc11.Value = disciplina.Disc1
        txtDisc21.Value = disciplina.Disc2
        txtDisc31.Value = disciplina.Disc3
        txtDisc41.Value = disciplina.Disc4
        txtDisc51.Value = disciplina.Disc5
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The table is turned into a typed list of Formula and passed to the other overload, so
        ' both overloads set DataSource the same way.
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Disciplinas
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
    End Class

    ''' <summary>
    ''' Holds one course row: five groups of first-, second- and third-year values plus a total,
    ''' numbered 1 to 5 like the Disc properties.
    ''' </summary>
    Public Class Formula
        Public Property Curso As String
        Public Property PrimeiroAno1 As Double
        Public Property SegundoAno1 As Double
        Public Property TerceiroAno1 As Double
        Public Property Total1 As Double
        Public Property PrimeiroAno2 As Double
        Public Property SegundoAno2 As Double
        Public Property TerceiroAno2 As Double
        Public Property Total2 As Double
        Public Property PrimeiroAno3 As Double
        Public Property SegundoAno3 As Double
        Public Property TerceiroAno3 As Double
        Public Property Total3 As Double
        Public Property PrimeiroAno4 As Double
        Public Property SegundoAno4 As Double
        Public Property TerceiroAno4 As Double
        Public Property Total4 As Double
        Public Property PrimeiroAno5 As Double
        Public Property SegundoAno5 As Double
        Public Property TerceiroAno5 As Double
        Public Property Total5 As Double
    End Class

    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
    End Class

    ''' <summary>
    ''' Rounds positive values up to a whole number, so 2.1 gives "3" and 5 gives "5". Zero,
    ''' negative values and NaN fail the test and give an empty string.
    ''' </summary>
    Public Shared Function VerificaDados(ByVal source As Double) As String
        If source > 0 Then
            Return Math.Ceiling(source).ToString
        End If
        Return ""
    End Function

End Class
