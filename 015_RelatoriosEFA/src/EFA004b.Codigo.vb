' Fills a Telerik report with a class header and a per-student table of attended and absent hours
' for up to ten subjects. The caller passes header texts and a footer image through Construtor,
' names the columns with SetCabecalhoDaTabela, and supplies rows through either AddSource
' overload. Both methods write into the same MySource object, which becomes the report's data
' source, so the column flag and the rows reach the report together.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class EFA004b
    Inherits Telerik.Reporting.Report

    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Private WithEvents txtAnoFim As Telerik.Reporting.TextBox
    Private WithEvents txtAnoInicio As Telerik.Reporting.TextBox
    Private WithEvents txtCurso As Telerik.Reporting.TextBox
    Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox


    ''' <summary>
    ''' The header text boxes and the footer picture are filled only after InitializeComponent and
    ''' the shared setup have run, because the control fields above have no initializer of their
    ''' own.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtAnoFim.Value = dados.DataFim
        txtAnoInicio.Value = dados.DataInicio
        txtTurma.Value = dados.NomeTurma
        txtCurso.Value = dados.Curso
        txtNomeMod.Value = dados.NomeMod
        txtEmpresa.Value = dados.Empresa
        txtEscolaLicenciada.Value = dados.EscolaLicenciada
        txtNomeEscola.Value = dados.Escola
        txtDataDeXaY.Value = dados.DataDeXaY
        pbLogoRodape.Value = dados.ImagemRodape

    End Sub

    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10
        ' The second table is shown only when a sixth subject name exists. For example, if Disc6
        ' is Nothing or "   " the flag is False, and if Disc6 holds a name the flag is True.
        MySource.MostraSegundaTabela = Not StringExt.NullOrWhiteSpace(disciplina.Disc6)
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' ToList enumerates the sequence once here, so a lazy query is not re-run each time the
        ' report reads the rows.
        MySource.DataSource = items.ToList()
        ' The report binds to the wrapper rather than to the list, so one object carries both the
        ' rows and the MostraSegundaTabela flag.
        MyBase.DataSource = MySource
    End Sub

    ''' <summary>
    ''' Rows in the DataTable are turned into Formula items by the ToTypedList extension and then
    ''' passed to the list overload, so both paths end in the same binding.
    ''' </summary>
    Public Sub AddSource(source As System.Data.DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' A value of exactly zero prints as an empty cell instead of "0.00". Any other value,
    ''' including a negative one, goes through FormataValor, so 2.5 becomes "2.50".
    ''' </summary>
    Public Shared Function VerificaValorAZero(source As Double) As String
        If source = 0 Then
            Return ""
        End If
        Return FormataValor(source)
    End Function

    Public Shared Function FormataValor(source As Double) As String
        ' The "f2" format always shows two decimals, rounding where needed, and uses the current
        ' culture's separator, so 3.456 prints as "3.46" or "3,46".
        Return source.ToString("f2")
    End Function

    ''' <summary>
    ''' Each report instance gets its own Source object, so the rows and the flag set on one report
    ''' do not carry over to another.
    ''' </summary>
    Friend Property MySource As New Source
    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
    End Class

    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
    End Class

    Public Class Construtor
        Public Property Curso As String
        Public Property DataFim As String
        Public Property DataInicio As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property Escola As String
        Public Property MostraLicenciamento As Boolean
        Public Property DataDeXaY As String
        Public Property ImagemRodape As System.Drawing.Image
    End Class

    ''' <summary>
    ''' Each item is one student row. The numbered hour properties follow the same 1 to 10 numbering
    ''' as the subject headers, and the two totals are used as supplied rather than computed here.
    ''' </summary>
    Public Class Formula
        Public Property NumProcesso As String
        Public Property NomeAluno As String
        Public Property HFrequentadas_1 As Double
        Public Property HFrequentadas_2 As Double
        Public Property HFrequentadas_3 As Double
        Public Property HFrequentadas_4 As Double
        Public Property HFrequentadas_5 As Double
        Public Property HFrequentadas_6 As Double
        Public Property HFrequentadas_7 As Double
        Public Property HFrequentadas_8 As Double
        Public Property HFrequentadas_9 As Double
        Public Property HFrequentadas_10 As Double

        Public Property HFaltas_1 As Double
        Public Property HFaltas_2 As Double
        Public Property HFaltas_3 As Double
        Public Property HFaltas_4 As Double
        Public Property HFaltas_5 As Double
        Public Property HFaltas_6 As Double
        Public Property HFaltas_7 As Double
        Public Property HFaltas_8 As Double
        Public Property HFaltas_9 As Double
        Public Property HFaltas_10 As Double

        Public Property Total_HFaltas As Double
        Public Property Total_HFrequentadas As Double

    End Class

End Class
