' Builds a Telerik report from a Formula object. The constructor creates the designer controls,
' applies shared settings through Utils.SetDadosComuns, and copies the school and module names
' into two text boxes. It then works out each row's percentage share for two groups of numbered
' columns and binds the whole Formula as the data source. Formula carries header values plus a
' list of Dados rows, each with trainer, subject, NumHoras and nineteen counts H1 to H19. The
' percentage steps change the rows in place and run before DataSource is assigned.
Imports MilaLia.Core
Imports Telerik.Reporting.Drawing

Partial Public Class P172
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox192 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox193 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Declared as a property rather than a field like the other controls; the constructor writes
    ''' the school name into it.
    ''' </summary>
    Private Property txtNomeEscola As Telerik.Reporting.TextBox

    Partial Public Class Formula
        ''' <summary>
        ''' Starts as an empty list, so a Formula with no rows gives totals of zero and the
        ''' percentage steps are skipped.
        ''' </summary>
        Public Property Tabela As New List(Of Dados)

        Public Property Curso As String
        Public Property Ano As String
        Public Property Mes As String
        Public Property AnoLetivo As String
        Public Property NomeEscola As String
        Public Property NomeMod As String

        Partial Public Class Dados
            Public Property Formador As String
            Public Property Disciplina As String
            Public Property NumHoras As Integer

            ''' <summary>
            ''' H1 to H19 are added together per row and across all rows to produce the TotalH
            ''' percentages in the constructor.
            ''' </summary>
            Public Property H1 As Integer
            Public Property H2 As Integer
            Public Property H3 As Integer
            Public Property H4 As Integer
            Public Property H5 As Integer
            Public Property H6 As Integer
            Public Property H7 As Integer
            Public Property H8 As Integer
            Public Property H9 As Integer
            Public Property H10 As Integer
            Public Property H11 As Integer
            Public Property H12 As Integer
            Public Property H13 As Integer
            Public Property H14 As Integer
            Public Property H15 As Integer
            Public Property H16 As Integer
            Public Property H17 As Integer
            Public Property H18 As Integer
            Public Property H19 As Integer
        End Class
    End Class

    Public Sub New(ByVal dados As Formula)
        InitializeComponent()

        ' Runs after InitializeComponent, so the report's controls already exist when the report
        ' is passed in.
        Utils.SetDadosComuns(Me)

        txtNomeEscola.Value = dados.NomeEscola
        txtNomeMod.Value = dados.NomeMod

        ' Grand total of H1 to H19 over every row, used as the denominator for each row's share.
        Dim total As Integer = dados.Tabela.Sum(Function(x) x.H1 + x.H2 + x.H3 + x.H4 + x.H5 + x.H6 + x.H7 + x.H8 + x.H9 + x.H10 + x.H11 + x.H12 + x.H13 + x.H14 + x.H15 + x.H16 + x.H17 + x.H18 + x.H19)
        ' The guard avoids dividing by zero when every count is zero; in that case TotalH is left
        ' untouched. VB's / on Integers yields a Double, so the share is not truncated. For
        ' example, a row summing to 1 out of a total of 3 gives 33.33, and a row summing to 10 out
        ' of 40 gives 25. Math.Round with two digits uses banker's rounding by default.
        If total > 0 Then dados.Tabela.ForEach(Sub(x) x.TotalH = Math.Round(((x.H1 + x.H2 + x.H3 + x.H4 + x.H5 + x.H6 + x.H7 + x.H8 + x.H9 + x.H10 + x.H11 + x.H12 + x.H13 + x.H14 + x.H15 + x.H16 + x.H17 + x.H18 + x.H19) / total) * 100, 2))

        ' Same calculation as above for the BL1 to BL19 columns, giving TotalBL.
        Dim totalBL As Integer = dados.Tabela.Sum(Function(x) x.BL1 + x.BL2 + x.BL3 + x.BL4 + x.BL5 + x.BL6 + x.BL7 + x.BL8 + x.BL9 + x.BL10 + x.BL11 + x.BL12 + x.BL13 + x.BL14 + x.BL15 + x.BL16 + x.BL17 + x.BL18 + x.BL19)
        If totalBL > 0 Then dados.Tabela.ForEach(Sub(x) x.TotalBL = Math.Round(((x.BL1 + x.BL2 + x.BL3 + x.BL4 + x.BL5 + x.BL6 + x.BL7 + x.BL8 + x.BL9 + x.BL10 + x.BL11 + x.BL12 + x.BL13 + x.BL14 + x.BL15 + x.BL16 + x.BL17 + x.BL18 + x.BL19) / totalBL) * 100, 2))

        ' Binds the Formula object itself, so report expressions resolve against its header
        ' properties and Tabela rows, including the percentages just computed.
        DataSource = dados
    End Sub

End Class
