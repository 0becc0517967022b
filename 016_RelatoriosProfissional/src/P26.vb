' Builds a Telerik report whose header text boxes are filled once in the constructor from a
' Construtor object, while its detail rows come from Formula items bound through either AddSource
' overload. The constructor runs first, and AddSource is called afterwards to supply the rows. The
' two shared functions are stateless helpers that turn a Double into display text.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P26
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox

    ''' <summary>
    ''' Values are assigned only after InitializeComponent because the text box fields are created
    ''' there; setting them earlier would hit Nothing references.
    ''' </summary>
    Sub New(dados As Construtor)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
        ' Joins course name and span with a spaced dash, so "Informática" and "1-3" give
        ' "Informática - 1-3".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        ' The twelve month boxes are filled in school-year order, from the September box through
        ' August, each copied from its matching Construtor property.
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

    Partial Class Formula
        Property Aluno As String
        Property T1 As Double
        Property T2 As Double
        Property T3 As Double
        Property T4 As Double
        Property T5 As Double
        Property T6 As Double
        Property T7 As Double
        Property T8 As Double
        Property T9 As Double
        Property T10 As Double
        Property T11 As Double
        Property T12 As Double
        Property H1 As Double
        Property H2 As Double
        Property H3 As Double
    End Class

    ''' <summary>
    ''' Carries the header values that the constructor copies into the report; all of its properties
    ''' except RelatorioExcel are strings.
    ''' </summary>
    Public Class Construtor
        Property RelatorioExcel As Boolean = False
        Property Stm As String
        Property Out As String
        Property Nov As String
        Property Dez As String
        Property Jan As String
        Property Fev As String
        Property Abr As String
        Property Mar As String
        Property Mai As String
        Property Jun As String
        Property Jul As String
        Property Ago As String
        Property AnoLetivo As String
        Property NomeTurma As String
        Property NomeCurso As String
        Property AnoInicioFim As String
        Property NomeMod As String
    End Class

    ''' <summary>
    ''' Replaces any previous data source, so calling AddSource twice keeps only the last set of
    ''' rows.
    ''' </summary>
    Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub
    ''' <summary>
    ''' Converts the table to Formula items with the ToTypedList extension and hands them to the
    ''' other overload, so both paths bind the same way.
    ''' </summary>
    Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Rounds up with Math.Ceiling before formatting, so 7.01 and 7.9 both become 8 and -2.5
    ''' becomes -2; every "." in the formatted text is then swapped for "," to show a comma decimal
    ''' separator.
    ''' </summary>
    Public Shared Function VerificaDados(source As Double) As String

        Dim arredondado As Double
        arredondado = Math.Ceiling(source)
        Dim texto As String
        texto = Utils.DoubleToStringPreencheVazio2CasasDecimais(arredondado, True)
        Return texto.Replace(".", ",")
    End Function

    ''' <summary>
    ''' Only positive values produce text, while 0 and negatives return an empty string, so zeros
    ''' show as blank cells. ToString follows the current culture, so 3.5 may appear as "3.5" or
    ''' "3,5".
    ''' </summary>
    Public Shared Function TemDados(source As Double) As String
        If source > 0 Then
            Return source.ToString
        Else
            Return ""
        End If
    End Function


End Class
