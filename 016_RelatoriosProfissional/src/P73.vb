' Builds a Telerik report whose header values come from a Construtor object and whose detail rows
' come from a sequence of Formula records. The constructor must run first. It creates the report
' controls, applies common settings through Utils, and copies the class name, the course and the
' twelve month labels into the header text boxes. AddSource then binds the rows, either directly
' or after converting a DataTable into Formula objects. The shared functions turn Double values
' into display strings through Utils helpers.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P73
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox28 As Telerik.Reporting.TextBox

    Private WithEvents TextBox29 As Telerik.Reporting.TextBox

    Private WithEvents TextBox30 As Telerik.Reporting.TextBox

    Private WithEvents TextBox31 As Telerik.Reporting.TextBox

    Private WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Private WithEvents TextBox60 As Telerik.Reporting.TextBox

    Private WithEvents TextBox61 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox

    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox

    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox

    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox

    Private WithEvents TextBox62 As Telerik.Reporting.TextBox

    Private WithEvents TextBox63 As Telerik.Reporting.TextBox

    Private WithEvents TextBox64 As Telerik.Reporting.TextBox

    Private WithEvents TextBox65 As Telerik.Reporting.TextBox

    Private WithEvents TextBox66 As Telerik.Reporting.TextBox

    Private WithEvents TextBox67 As Telerik.Reporting.TextBox

    Private WithEvents TextBox68 As Telerik.Reporting.TextBox

    Private WithEvents TextBox69 As Telerik.Reporting.TextBox

    Private WithEvents TextBox70 As Telerik.Reporting.TextBox

    Private WithEvents TextBox71 As Telerik.Reporting.TextBox

    Private WithEvents TextBox72 As Telerik.Reporting.TextBox

    Private WithEvents TextBox73 As Telerik.Reporting.TextBox

    Private WithEvents TextBox74 As Telerik.Reporting.TextBox

    Private WithEvents TextBox75 As Telerik.Reporting.TextBox

    Private WithEvents TextBox76 As Telerik.Reporting.TextBox

    Private WithEvents TextBox77 As Telerik.Reporting.TextBox

    Private WithEvents TextBox78 As Telerik.Reporting.TextBox

    Private WithEvents TextBox79 As Telerik.Reporting.TextBox

    Private WithEvents TextBox80 As Telerik.Reporting.TextBox

    Private WithEvents TextBox81 As Telerik.Reporting.TextBox

    Private WithEvents TextBox82 As Telerik.Reporting.TextBox

    Private WithEvents TextBox83 As Telerik.Reporting.TextBox

    Private WithEvents TextBox84 As Telerik.Reporting.TextBox

    Private WithEvents TextBox85 As Telerik.Reporting.TextBox

    Private WithEvents TextBox86 As Telerik.Reporting.TextBox

    Private WithEvents TextBox87 As Telerik.Reporting.TextBox

    Private WithEvents TextBox88 As Telerik.Reporting.TextBox

    Private WithEvents TextBox89 As Telerik.Reporting.TextBox

    Private WithEvents TextBox90 As Telerik.Reporting.TextBox

    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection

    ''' <summary>
    ''' InitializeComponent has to run before any Value is assigned, because the text boxes it
    ''' creates are still Nothing before that call.
    ''' </summary>
    Sub New(dados As Construtor)
        ''Requerido pela designers
        InitializeComponent()

        Utils.SetDadosComuns(Me)
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeTurma.Value = dados.NomeTurma
        ' The course name and the year span share one box, so NomeCurso "Curso" and AnoInicioFim
        ' "A" show as "Curso - A".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        ' The twelve month properties are copied one to one in order, from Setbr through Ago. A
        ' property left unset leaves that box with no value.
        Me.txtStbr.Value = dados.Setbr
        Me.txtOut.Value = dados.Out
        Me.txtNov.Value = dados.Nov
        Me.txtDez.Value = dados.Dez
        Me.txtJan.Value = dados.Jan
        Me.txtFev.Value = dados.Fev
        Me.txtMar.Value = dados.Mar
        Me.txtAbr.Value = dados.Abr
        Me.txtMai.Value = dados.Mai
        Me.txtJun.Value = dados.Jun
        Me.txtJul.Value = dados.Jul
        Me.txtAgo.Value = dados.Ago

    End Sub

    ''' <summary>
    ''' The sequence is assigned as the report's DataSource, replacing any earlier binding, so only
    ''' the last AddSource call takes effect.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' The DataTable overload converts the table with ToTypedList and then reuses the IEnumerable
    ''' overload, so both paths end in the same binding.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub

#Region "Formulas"
    'Definir as novas funcoes aqui. 
    'Depois, alterar o arquivo Formula para refletir as mudancas.
    Shared Function PreencheVazioSeZero(source As Double) As String
        ' Shared, so it can be called without an instance. It only passes the value and True to
        ' the Utils helper and returns that helper's string.
        Return Utils.DoubleToStringPreencheVazio2CasasDecimais(source, True)
    End Function

    Shared Function PreencheVazioSeZeroSemCasasDecimais(source As Double) As String
        ' Same as the function above but goes through the other Utils helper,
        ' DoubleToStringPreencheVazio, again passing True.
        Return Utils.DoubleToStringPreencheVazio(source, True)
    End Function
#End Region


    Public Class Construtor
        ''' <summary>
        ''' The default "P73" is what the constructor writes to txtNomeMod unless the caller sets
        ''' NomeMod.
        ''' </summary>
        Public Property NomeMod As String = "P73"

        Public Property AnoLetivo As String
        Public Property NomeTurma As String

        Public Property NomeCurso As String
        Public Property AnoInicioFim As String

        Public Property Setbr As String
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

    Partial Public Class Formula
        ''' <summary>
        ''' Each Formula instance is one bound row, holding a text field and three Double values.
        ''' </summary>
        Public Property Aluno As String

        Public Property T1 As Double
        Public Property H1 As Double
        Public Property T2 As Double
    End Class
End Class
