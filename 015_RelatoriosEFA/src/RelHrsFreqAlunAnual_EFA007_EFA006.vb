' Builds an annual report of hours, either hours attended by pupils or hours taught by teachers.
' The constructor copies the header texts and twelve month labels from a Construtor object into
' the report's text boxes. It also picks the title from the configuration. Afterwards, one of the
' AddSource overloads binds the detail rows. So a caller constructs the report first and then
' supplies its data.
Imports MilaLia.Core.Extensions.Data

Partial Public Class RelHrsFreqAlunAnual_EFA007_EFA006
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Carries every header value as a plain string, so the constructor copies each one into the
    ''' report as it is, with no formatting or checks.
    ''' </summary>
    Public Class Construtor
        Public Property Curso As String
        Public Property DataInicio As String
        Public Property DataFim As String
        Public Property NomeTurma As String
        Public Property Escola As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property Ano As String
        Public Property Mes As String
        Public Property NomeMod As String

        Public Property Jan As String
        Public Property Fev As String
        Public Property Mar As String
        Public Property Abr As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String
        ''' <summary>
        ''' The September value lives in Sete and feeds both txtSet and txtSet2.
        ''' </summary>
        Public Property Sete As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String

    End Class

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        Me.txtCurso.Value = dados.Curso
        Me.txtDataInicio.Value = dados.DataInicio
        Me.txtDataFim.Value = dados.DataFim
        Me.txtNomeTurma.Value = dados.NomeTurma

        Me.txtEmpresa.Value = dados.Empresa
        Me.txtEscolaLicenciada.Value = dados.EscolaLicenciada

        ' When ImprimirEFA006 is true the title names teachers' taught hours; when it is false it
        ' names pupils' attended hours.
        If conf.ImprimirEFA006 Then
            txt_NomeRelatorio.Value = "RELAÇÃO DE HORAS LECCIONADAS PELOS DOCENTES - ANUAL"
        Else
            txt_NomeRelatorio.Value = "RELAÇÃO DE HORAS FREQUENTADAS PELOS ALUNOS - ANUAL"
        End If

        ' Each month is written to two boxes (for example txtJan and txtJan2), so both places
        ' always show the same label.
        Me.txtJan.Value = dados.Jan
        Me.txtJan2.Value = dados.Jan
        Me.txtFev.Value = dados.Fev
        Me.txtFev2.Value = dados.Fev
        Me.txtMar.Value = dados.Mar
        Me.txtMar2.Value = dados.Mar
        Me.txtAbr.Value = dados.Abr
        Me.txtAbr2.Value = dados.Abr
        Me.txtMai.Value = dados.Mai
        Me.txtMai2.Value = dados.Mai
        Me.txtJun.Value = dados.Jun
        Me.txtJun2.Value = dados.Jun
        Me.txtJul.Value = dados.Jul
        Me.txtJul2.Value = dados.Jul
        Me.txtAgo.Value = dados.Ago
        Me.txtAgo2.Value = dados.Ago
        Me.txtSet.Value = dados.Sete
        Me.txtSet2.Value = dados.Sete
        Me.txtOut.Value = dados.Out
        Me.txtOut2.Value = dados.Out
        Me.txtNov.Value = dados.Nov
        Me.txtNov2.Value = dados.Nov
        Me.txtDez.Value = dados.Dez
        Me.txtDez2.Value = dados.Dez
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomeEscola.Value = dados.Escola

    End Sub

    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        ' Assigning DataSource replaces any rows bound earlier, so only the last call takes
        ' effect.
        Me.DataSource = item
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table into Formula objects and passes them to the other overload, so both
        ' paths bind the same typed list.
        AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub


End Class
