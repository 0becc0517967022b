' Builds the EB086 Telerik report for one school year and class, with a per-month table whose rows
' are Formula objects. The constructor builds the controls, fills the shared header and footer
' data, and shows or hides elements depending on the CEF flag in a Construtor. The caller then
' sets the twelve month column headings through SetCabecalhoDaTabela, using a CabecalhoMes. It
' supplies the rows through either AddSource overload, and the DataTable overload converts its
' rows to Formula objects before handing them on.
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos
Partial Public Class EB086
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Controls declared in this part of the class; the constructor and SetCabecalhoDaTabela write
    ''' to them, along with controls declared elsewhere in the class.
    ''' </summary>
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtSetembro As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents txtAgosto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Construtor.
    ''' </summary>
    ''' <param name="dados">Dados do relatório: ano letivo, turma e indicação de CEF.</param>
    Public Sub New(dados As Construtor)
        ' Inicializa os componentes
        Me.InitializeComponent()

        ' Preenche auto-magicamente os dados comuns (do cabeçalho, rodapé, etc.)
        Utils.SetDadosComuns(Me)

        ' Preenche o texto com o Ano Letivo e Turma
        Me.txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, Environment.NewLine + Environment.NewLine, dados.NomeTurma)

        ' Takes the report code from the caller, which is "EB086" unless Construtor.IDRelatorio
        ' was changed.
        Me.txtIDRelatorio.Value = dados.IDRelatorio

        ' # Elementos exclusivos para CEF
        Me.pbLogoRodape.Visible = dados.isCEF
        ' The footer logo, TextBox99 and the school address share one flag, so with isCEF False
        ' all three are hidden and txtImpresso is shown instead.
        Me.TextBox99.Visible = dados.isCEF
        Me.txtMoradaEscola.Visible = dados.isCEF

        ' Se não for CEF, exibe a indicação de que a tabela é só um modelo
        Me.txtImpresso.Visible = Not dados.isCEF
    End Sub

    ''' <summary>
    ''' Copies each month label into its heading text box one to one, so Setm goes to txtSetembro
    ''' and Ago to txtAgosto; nothing is checked or defaulted here.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(mes As CabecalhoMes)

        Me.txtSetembro.Value = mes.Setm
        Me.txtOutubro.Value = mes.Out
        Me.txtNovembro.Value = mes.Nov
        Me.txtDezembro.Value = mes.Dez
        Me.txtJaneiro.Value = mes.Jan
        Me.txtFevereiro.Value = mes.Fev
        Me.txtMarco.Value = mes.Mar
        Me.txtAbril.Value = mes.Abr
        Me.txtMaio.Value = mes.Mai
        Me.txtJunho.Value = mes.Jun
        Me.txtJulho.Value = mes.Jul
        Me.txtAgosto.Value = mes.Ago

    End Sub

    ''' <summary>
    ''' Carries one heading text per month for SetCabecalhoDaTabela; any property left unset is
    ''' passed on as Nothing.
    ''' </summary>
    Public Class CabecalhoMes
        Public Property Jan As String
        Public Property Fev As String
        Public Property Mar As String
        Public Property Abr As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String
        Public Property Setm As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String
    End Class


    ''' <summary>
    ''' Holds the constructor's inputs; a new instance already has IDRelatorio "EB086" and isCEF
    ''' True, so only AnoLetivo and NomeTurma must be set.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String = "EB086"
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        ''' <summary>
        ''' Because this defaults to True, a report built without setting it shows the CEF-only
        ''' elements.
        ''' </summary>
        Public Property isCEF As Boolean = True
    End Class

    Partial Public Class Formula

        ''' <summary>
        ''' One table row: the Docente text followed by numeric T and H pairs.
        ''' </summary>
        Public Property Docente As String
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

        ''' <summary>
        ''' The numbering runs to T8 but only to H7, so the last T value has no matching H property.
        ''' </summary>
        Public Property T7 As Double
        Public Property H7 As Double
        Public Property T8 As Double

    End Class

    ''' <summary>
    ''' Replaces the whole report data source with the given sequence, so a second call discards the
    ''' first.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table with ToTypedList(Of Formula) and passes the result to the other overload,
    ''' so both paths end with a sequence of Formula as the data source.
    ''' </summary>
    Public Sub AddSource(source As System.Data.DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class
End Namespace
