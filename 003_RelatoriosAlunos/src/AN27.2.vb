' Builds a Telerik grade report for one class of students from header data and a list of
' Formula.Nota rows. The constructor fills a Formula object called Source, puts one shared text
' into sixteen column headers and joins up to three legend parts into HTML. AddRow, AddRows and
' AddSource all end in AddRows, which stamps every stored row with the shared fallback value.
' SetToReport sets up font reduction for three text boxes and binds Source as the report's data,
' so rows should be added before it is called.
Imports System.Drawing
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class AN27
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox137 As Telerik.Reporting.TextBox
    Private WithEvents txtCol2Grup8T2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox93 As Telerik.Reporting.TextBox
    Private WithEvents TextBox130 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents htmlCabecalho As Telerik.Reporting.HtmlTextBox
    Private WithEvents HeaderLegenda As Telerik.Reporting.GroupHeaderSection
    Private WithEvents FooterLegenda As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox51 As Telerik.Reporting.TextBox

    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, ByVal escola As String, ByVal turma As String, ByVal legenda As String, ByVal dtNome As String, ByVal tituloDocente As String, ByVal nomeOrgaoGestao As String, _
                   ByVal escondeDiretor As Boolean, ByVal escondeDT As Boolean, ByVal valorSeVazio As String, ByVal legendaAlineas As String, ByVal legendaObservacoes As String, ByVal titulo As String,
                   ByVal textoColunaCE_CPE As String, ByVal mostraAssinaturaJuri As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        ' The fallback value is stored first because every later row-adding call copies it onto
        ' the rows.
        valor = valorSeVazio
        SetDadosComuns(Me)
        ' Both tables get the same second-column heading, so the caller gives this text only once.
        SetTextoColuna2Tabela(textoColunaCE_CPE)

        Me.txtTitulo.Value = titulo

        ' A new Formula replaces Source here, so rows can only be added after construction.
        Source = New Formula With {.IDRelatorio = idrelatorio, .Ano = ano, .AnoLetivo = anoLetivo, .Escola = escola, .Turma = turma, .TituloDocente = tituloDocente, .DTNome = dtNome, .NomeOrgaoGestao = nomeOrgaoGestao, .EscondeDiretor = escondeDiretor, .EscondeDT = escondeDT}
        ' Each part is left out when its input is empty, and in VB comparing Nothing with "" is
        ' True as well. With only legendaObservacoes set, the result is just the bold Obs label
        ' and its text, with no trailing period.
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " + legenda.ToHtml() + ". ") + If(legendaAlineas = "", "", "<b>Alineas:</b> " + legendaAlineas.ToHtml() + ". ") +
            If(legendaObservacoes = "", "", "<b>Obs:</b> " + legendaObservacoes.ToHtml())

        LogoAngola.Value = Utils.ImagemDeBitmap(My.Resources.governo_ang)

        ' The jury signature panel is shown only when the caller asks for it.
        PanelCorpoJuri.Visible = mostraAssinaturaJuri
    End Sub

    Private Sub SetTextoColuna2Tabela(texto As String)
        GetTxtsCabecalho().ForEach(Sub(x) x.Value = texto)
    End Sub

    ''' <summary>
    ''' The first eight boxes are groups 1 to 8 of table T1 and the next eight are the same groups
    ''' of T2, sixteen in all.
    ''' </summary>
    Private Function GetTxtsCabecalho() As List(Of TextBox)
        Return {txtCol2Grup1T1, txtCol2Grup2T1, txtCol2Grup3T1, txtCol2Grup4T1, txtCol2Grup5T1, txtCol2Grup6T1, txtCol2Grup7T1, txtCol2Grup8T1,
         txtCol2Grup1T2, txtCol2Grup2T2, txtCol2Grup3T2, txtCol2Grup4T2, txtCol2Grup5T2, txtCol2Grup6T2, txtCol2Grup7T2, txtCol2Grup8T2}.ToList()
    End Function

    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        ' The row gets the current fallback before it is passed on with Source.Notas and a
        ' String-typed pair that carries the same value.
        item.valor = valor
        Utils.FillPropertiesValues(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
    End Sub

    Public Sub AddRow(item As Formula.Nota)
        AddRows({item})
    End Sub

    ''' <summary>
    ''' All rows are re-stamped, earlier ones included, so every row ends with the current valor. An
    ''' empty input adds nothing but still re-stamps the existing rows.
    ''' </summary>
    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Each DataTable row is turned into a Nota and then goes through the same path as hand-added
    ''' rows.
    ''' </summary>
    Public Sub AddSource(tabela As DataTable)
        AddRows(tabela.ToTypedList(Of Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        ' The reducer gets the report itself, and text boxes are registered by name: one as a
        ' literal string and two through their Name property.
        Dim reducer = New DecreaseFontSize(Me)

        reducer.AddTextBox("txtAbcenses", 3, 1.0)

        reducer.AddTextBox(TextBox92.Name, 15, 2.0)

        reducer.AddTextBox(TextBox122.Name, 15, 2.0)

        ' The data is bound last, after the font rules are registered.
        Me.DataSource = Source
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' This default is replaced by the constructor's idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "AN27A"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property Notas As New List(Of Nota)
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False
        Public ReadOnly Property aMaisDe10Disciplinas As Boolean
            Get
                ' An empty Notas gives False. Only the first row's ninth subject header is
                ' checked, and it counts when it is not blank.
                Return Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Disc9doCabecalho)
            End Get
        End Property
        Public Property Legenda As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        ''' <summary>
        ''' Both hide flags stay False unless the constructor passes True.
        ''' </summary>
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False

        Partial Public Class Disciplina
            ''' <summary>
            ''' Disciplina holds sixteen header name slots, numbered 1 to 16.
            ''' </summary>
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
            Public Property Disc13doCabecalho As String
            Public Property Disc14doCabecalho As String
            Public Property Disc15doCabecalho As String
            Public Property Disc16doCabecalho As String
        End Class
    End Class

End Class
End Namespace
