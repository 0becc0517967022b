' Builds a student report on a Telerik report and feeds it rows of `Formula` records. The
' constructor reads a `Construtor` options object to set header panels, the legend, the logos and
' the display flags, and it seeds `Source` with one `Formula` built from those options. The
' `AddSource` overloads stamp the stored flags onto incoming items. The first item added is merged
' into that seeded row rather than appended, and later items are appended. `SetToReport` must run
' after all `AddSource` calls, because it binds `Source` as the report's data source.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class S15
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Designer-created report items. Only those named below are driven from this code.
    ''' </summary>
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtAnoPeriodo As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents TextBox112 As Telerik.Reporting.TextBox
    Private WithEvents TextBox110 As Telerik.Reporting.TextBox
    Private WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents PanelCodigoPostal As Telerik.Reporting.Panel
    Friend WithEvents PanelLocalidade As Telerik.Reporting.Panel
    Friend WithEvents PanelMorada As Telerik.Reporting.Panel
    Friend WithEvents PanelEncEducacao As Telerik.Reporting.Panel
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

#Region "Construtor"

    Partial Public Class Construtor
        ''' <summary>
        ''' Options the caller fills before building the report. Besides setting the header and
        ''' legend, the values are copied into the first row of `Source`.
        ''' </summary>
        Public Property Imprimir3Logotipos As Boolean

        ''' <summary>
        ''' These two flags are stored by the constructor and then copied onto every item passed to
        ''' `AddSource`. `RelatorioS015F` also selects the longer legend.
        ''' </summary>
        Public Property RelatorioS015X As Boolean = False
        Public Property RelatorioS015F As Boolean = False

        Public Property EncEducacao As String
        Public Property Morada As String
        Public Property Localidade As String
        Public Property CodPostal As String
        Public Property CicloEnsino As String

        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NumProcesso As String
        Public Property Nivel As String
        Public Property MedidasApoio As String
        Public Property ApreciacaoGlobal As String
        Public Property Transita As String

        Public Property Alineas As String
        Public Property IDRelatorio As String

        ''' <summary>
        ''' Defaults to True, unlike the other display flags, so the transition column is shown
        ''' unless the caller turns it off.
        ''' </summary>
        Public Property MostraTransita As Boolean = True
        Public Property MostraNotaDominio As Boolean = False
        Public Property MostraDominio As Boolean = False
        Public Property Intercalar As Boolean = False

        Public Property TituloDocente As String

        Public Property Momento As String
        Public Property MomentoParaLegenda As String
    End Class

#End Region

    Public Sub New(preencheConstrutor As Construtor)

        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' `Trim` turns Nothing into "", so a missing value hides its panel just as a blank one
        ' does.
        If Trim(preencheConstrutor.EncEducacao) = "" Then PanelEncEducacao.Visible = False
        If Trim(preencheConstrutor.Morada) = "" Then PanelMorada.Visible = False
        If Trim(preencheConstrutor.Localidade) = "" Then PanelLocalidade.Visible = False
        If Trim(preencheConstrutor.CodPostal) = "" Then PanelCodigoPostal.Visible = False

        ' If `TituloDocente` is Nothing, the string concatenation still yields just the signature
        ' line.
        txtDocente.Value = preencheConstrutor.TituloDocente + ": ___________________________"

        mostrarTransita = preencheConstrutor.MostraTransita
        mostrarNotaDominio = preencheConstrutor.MostraNotaDominio
        mostrarDominio = preencheConstrutor.MostraDominio
        mostrarIntercalar = preencheConstrutor.Intercalar

        relatorioS015F = preencheConstrutor.RelatorioS015F
        relatorioS015X = preencheConstrutor.RelatorioS015X

        ' With `AnoLetivo` "X" and `Periodo` "1", the text is "X - 1".
        Me.txtAnoPeriodo.Value = "{0} - {1}".FormatWith(preencheConstrutor.AnoLetivo, preencheConstrutor.Periodo)

        Dim legenda As String = "<b>Legenda:</b> " + preencheConstrutor.MomentoParaLegenda +
                                "; CIF » Classificação interna final; SIT » Situação; " +
                                "P » Aulas previstas; D » Aulas dadas; A » Aulas assistidas; " +
                                "J » Faltas justificadas; I » Faltas injustificadas; T » Total de faltas; "

        ' The S015F variant replaces the whole legend so that it includes the exam (EX) and final
        ' classification (CF) abbreviations.
        If relatorioS015F Then
            legenda = "<b>Legenda:</b> " + preencheConstrutor.MomentoParaLegenda +
                                "; CIF » Classificação interna final; EX » Nota do exame; " +
                                "CF » Classificação final; SIT » Situação; " +
                                "P » Aulas previstas; D » Aulas dadas; A » Aulas assistidas; " +
                                "J » Faltas justificadas; I » Faltas injustificadas; T » Total de faltas; "
        End If

        ' `Alineas` is appended after the abbreviations, so it follows the trailing "; ".
        legenda += preencheConstrutor.Alineas

        HtmlTextBox2.Value = legenda

        ' Seeds `Source` with a row that holds only header data. The first real item is later
        ' merged into this row by `CompletaDadosPrimeroItem` instead of becoming a second row.
        Me.Source.Add(New Formula With {
                      .IDRelatorio = preencheConstrutor.IDRelatorio,
                      .AnoLetivo = preencheConstrutor.AnoLetivo,
                      .Turma = preencheConstrutor.Turma,
                      .Periodo = preencheConstrutor.Periodo,
                      .Alineas = preencheConstrutor.Alineas,
                      .RelatorioS015F = relatorioS015F,
                      .RelatorioS015X = relatorioS015X,
                      .Intercalar = mostrarIntercalar,
                      .MostraNotaDominio = mostrarNotaDominio,
                      .MostraTransita = mostrarTransita,
                      .EncEducacao = preencheConstrutor.EncEducacao,
                      .Morada = preencheConstrutor.Morada,
                      .Localidade = preencheConstrutor.Localidade,
                      .CodPostal = preencheConstrutor.CodPostal,
                      .Transita = preencheConstrutor.Transita,
                      .MedidasApoio = preencheConstrutor.MedidasApoio,
                      .ApreciacaoGlobal = preencheConstrutor.ApreciacaoGlobal,
                      .Nivel = preencheConstrutor.Nivel,
                      .NumProcesso = preencheConstrutor.NumProcesso,
                      .NomeAluno = preencheConstrutor.NomeAluno,
                      .Ano = preencheConstrutor.Ano,
                      .Momento = preencheConstrutor.Momento,
                      .MomentoParaLegenda = preencheConstrutor.MomentoParaLegenda
        })


        ' Only turns the logos on. When the flag is off, the designer's visibility for both
        ' picture boxes stays as it is.
        If preencheConstrutor.Imprimir3Logotipos Then
            pbLogoDireita.Visible = True
            pbLogoEsquerda.Visible = True
            pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        End If

        Me.TextBox43.Value = preencheConstrutor.Momento
        Me.TextBox50.Value = preencheConstrutor.Momento

        ' Must come after the seed row is added, since it reads that row's runtime type. It maps
        ' each public property name to its `PropertyInfo` for the merge step.
        Me.PropertieInfos = Me.Source.First().[GetType]().GetProperties().ToDictionary(Function(t) t.Name, Function(v) v)
    End Sub

    ''' <summary>
    ''' Overwrites the item's display flags with the values taken from the constructor, so a
    ''' caller's own flag values on the item are ignored.
    ''' </summary>
    Public Sub AddSource(item As Formula)

        item.MostraTransita = mostrarTransita
        item.MostraNotaDominio = mostrarNotaDominio
        item.Intercalar = mostrarIntercalar
        item.MostraDominio = mostrarDominio

        item.RelatorioS015F = relatorioS015F
        item.RelatorioS015X = relatorioS015X

        ' The first call fills the seeded row and sets `PrimeiroItemCompleto`. Each later call
        ' appends a new row.
        If PrimeiroItemCompleto Then
            Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If
    End Sub

    ''' <summary>
    ''' Each `ToList` call enumerates the sequence again. Each element then goes through the
    ''' single-item overload, which sets the same flags again and applies the first-row merge.
    ''' </summary>
    Public Sub AddSource(item As IEnumerable(Of Formula))
        item.ToList.ForEach(Sub(x) x.MostraTransita = mostrarTransita)
        item.ToList.ForEach(Sub(x) x.MostraNotaDominio = mostrarNotaDominio)
        item.ToList.ForEach(Sub(x) x.MostraDominio = mostrarDominio)
        item.ToList.ForEach(Sub(x) x.Intercalar = mostrarIntercalar)
        item.ToList.ForEach(Sub(x) x.RelatorioS015X = relatorioS015X)
        item.ToList.ForEach(Sub(x) x.RelatorioS015F = relatorioS015F)

        For Each itm In item
            AddSource(itm)
        Next
    End Sub

    ''' <summary>
    ''' Converts the table's rows to `Formula` objects with the `ToTypedList` extension and then
    ''' reuses the sequence overload.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Call this once all rows are added. `GroupHeaderSection3` is shown only when `MostraDominio`
    ''' was requested in the constructor.
    ''' </summary>
    Public Sub SetToReport()
        Me.DataSource = Source

        Me.GroupHeaderSection3.Visible = mostrarDominio
    End Sub

    ''' <summary>
    ''' Copies property values from the first real item onto the seeded row.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(item As Formula)
        For Each itm In PropertieInfos
            ' Properties that cannot be both read and written are skipped, because the value has
            ' to be read from the item and written to the row.
            If Not itm.Value.CanRead Then
                Continue For
            End If
            If Not itm.Value.CanWrite Then
                Continue For
            End If
            Dim val = itm.Value.GetValue(item, Nothing)
            ' A Nothing value leaves the seeded value in place. For example, an item with
            ' `NomeAluno` Nothing and `Turma` "B" keeps the constructor's student name and changes
            ' the class to "B". Value-type properties such as the Boolean flags are never Nothing
            ' once boxed, so they are always copied.
            If (val Is Nothing) Then
                Continue For
            End If
            itm.Value.SetValue(Source.First, val, Nothing)
        Next
    End Sub

End Class

End Namespace
