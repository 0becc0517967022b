' Builds a Telerik report whose data source is a Formula object: header values such as AnoLetivo,
' Turma and Escola, a composed HTML Legenda, and a list of Nota rows. The constructor fills
' Formula, stores the empty-value text and the shading flag, and may place the
' ImagemFundoSocialEuropeu image in one of three picture boxes. Callers then append rows with
' AddRow, AddRows or AddSource, call SetCabecalhoDaTabela, and finish with SetToReport, which
' binds Source as DataSource. Because shading is applied only to rows present when
' SetCabecalhoDaTabela runs, rows should be added before it.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaEquivalenciaFrequencia
    Inherits Telerik.Reporting.Report

    Private WithEvents lblHeaderDisc7CF As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc7 As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc8PO As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc8CF As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc8 As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc9PO As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc9CF As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc9 As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc10PO As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc10CF As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc10 As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderSituacao As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc2PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc2PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc3PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc3PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc4PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc4PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc5PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc6PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc6PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc7PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc7PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc8PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc8PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc9PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc9PP As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc10PE As Telerik.Reporting.TextBox
    Private WithEvents lblHeaderDisc10PP As Telerik.Reporting.TextBox
    Private WithEvents Group2 As Telerik.Reporting.Group
    Private WithEvents grupoSeparadorFooter As Telerik.Reporting.GroupFooterSection
    Private WithEvents grupoSeparadorHeader As Telerik.Reporting.GroupHeaderSection
    Private WithEvents Group3 As Telerik.Reporting.Group
    Private WithEvents Group4 As Telerik.Reporting.Group
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtPauta As Telerik.Reporting.TextBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLectivoFase As Telerik.Reporting.TextBox
    Private WithEvents lblEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents lblAfixadoEm As Telerik.Reporting.TextBox
    Private WithEvents txtAfixadoEm As Telerik.Reporting.TextBox

    Partial Public Class Formula
        ''' <summary>
        ''' This default is always replaced, because the constructor assigns its idrelatorio
        ''' argument here.
        ''' </summary>
        Public Property IDRelatorio As String = "EB031"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property NivelEnsino As String
        Public Property Fase As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' Notas starts as an empty list, so AddRow and AddRows can append at once without a null
        ''' check.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property Legenda As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
    End Class

    Public Sub New(ByVal idrelatorio As String,
                   ByVal anoLetivo As String,
                   ByVal ano As String,
                   ByVal escola As String,
                   ByVal NivelEnsino As String,
                   ByVal Fase As String,
                   ByVal turma As String,
                   ByVal legenda As String,
                   ByVal nomeOrgaoGestao As String,
                   ByVal orgaoGestao As String, _
                   ByVal escondeData As Boolean, _
                   ByVal escondeDiretor As Boolean, _
                   ByVal valorSeVazio As String, _
                   ByVal comSombreado As Boolean, _
                   ByVal legendaAlineas As String, _
                   ByVal legendaObservacoes As String, _
                   ByVal CursoEcoFinanciado As Boolean)

        InitializeComponent()

        ' The empty-value text is not used in the constructor; SetCabecalhoDaTabela passes it to
        ' FillPropertiesValues, paired with GetType(String).
        Me.valor = valorSeVazio
        ' The flag is only stored here; SetCabecalhoDaTabela copies it onto the Sombreado property
        ' of each row.
        Me.comSombreado = comSombreado
        'campos comuns
        SetDadosComuns(Me)

        'Inicializar a source
        With Me
            ' Legenda is left out of this initializer and composed separately below.
            .Source = New Formula With {
                .IDRelatorio = idrelatorio,
                .AnoLetivo = anoLetivo,
                .Ano = ano,
                .Escola = escola,
                .NivelEnsino = NivelEnsino,
                .Fase = Fase,
                .Turma = turma,
                .NomeOrgaoGestao = nomeOrgaoGestao,
                .OrgaoGestao = orgaoGestao,
                .EscondeData = escondeData,
                .EscondeDiretor = escondeDiretor
            }
        End With
        ' Each part is added only when its text is non-empty; in VB, Nothing compares equal to "",
        ' so a Nothing argument is skipped as well. For example, legenda "A", legendaAlineas ""
        ' and legendaObservacoes "B" give "<b>Legenda:</b> " & ToHtml("A") & ". <b>Obs:</b> " &
        ' ToHtml("B"), with no trailing ". " after the Obs part.
        Me.Source.Legenda = If(
            legenda = "", "", "<b>Legenda:</b> " & ToHtml(legenda) & ". ") & _
                        If(legendaAlineas = "", "", "<b>Alineas:</b> " & ToHtml(legendaAlineas) & ". ") & _
                        If(legendaObservacoes = "", "", "<b>Obs:</b> " & ToHtml(legendaObservacoes))


        ' The image is placed only for courses flagged this way, and only in the box chosen by the
        ' school's position setting; any position other than the three cases leaves all three
        ' picture boxes untouched.
        If CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

    End Sub

    ''' <summary>
    ''' The FillPropertiesValues call works on Source.Notas, and the loop shades only the rows
    ''' already in that list, so rows added after this call keep their own Sombreado value.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        'no caso de existir uma linha de cabeçalho vai buscar o seu nome
        Utils.FillPropertiesValues(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))

        ' The loop reuses the parameter variable, so after the loop item refers to the last row
        ' and no longer to the argument.
        For Each item In Source.Notas
            item.Sombreado = comSombreado
        Next
    End Sub

    Public Sub AddRow(item As Formula.Nota)
        Source.Notas.Add(item)
    End Sub
    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
    End Sub
    Public Sub AddSource(source As DataTable)
        ' ToTypedList converts the table into Nota objects, which are appended after any existing
        ' rows rather than replacing them.
        AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    ''' <summary>
    ''' This should be the last call: rows added to Notas after the binding are not guaranteed to
    ''' appear in the report.
    ''' </summary>
    Public Sub SetToReport()
        Dim decrease = New DecreaseFontSize(Me)
        ' txtSituacao is registered by name with the DecreaseFontSize helper before the data is
        ' bound.
        decrease.AddTextBox(txtSituacao.Name, 15, 2)

        ' Source holds both the header fields and the row list, so the report binds to them
        ' together through this one object.
        Me.DataSource = Source
    End Sub
End Class
End Namespace
