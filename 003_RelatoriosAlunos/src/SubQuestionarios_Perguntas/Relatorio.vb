' Builds a Telerik report in code that prints a questionnaire: section titles, questions, and
' answers drawn either as tick boxes or as a text box, optionally filled in with recorded answers.
' SetToReport stores the display flags and picks a ReportStyle, then BuildLayout orders and groups
' the questions. BuildLayout turns each section, question and separator into a report group whose
' header holds the content, and SetGroupsToReport registers those groups and their sections on the
' report. The builders all read _reportStyle and the flags, so these must be set before layout
' starts; SetToReport does this in the right order.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Drawing.SelectorCollection

Imports System.Drawing.Color
Imports System.Drawing
Imports System.ComponentModel

Namespace Relatorios.Alunos.SubQuestionarios_Perguntas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Chosen in SetToReport and read by every builder below, so it has to be assigned before
    ''' BuildLayout runs.
    ''' </summary>
    Private _reportStyle As ReportStyle

    ''' <summary>
    ''' When True, section titles become a navy banner with white uppercase text, and the paddings
    ''' and borders of sections and questions switch to compact values.
    ''' </summary>
    Private _vemDaRenovacaoDeMatriculas As Boolean
    ''' <summary>
    ''' When False, BuildLayout adds no separator group after each section.
    ''' </summary>
    Private _mostraSeparador As Boolean
    Private _mostraNomeSeccao As Boolean

    ''' <summary>
    ''' Runs designer setup first, so the shared setup that follows works on a report whose
    ''' components already exist.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
    End Sub

    ''' <summary>
    ''' Entry point. It stores the flags, picks the style and builds every group from item. Each
    ''' call appends new groups to the report, so calling it twice on one instance lays the
    ''' questionnaire out twice.
    ''' </summary>
    Public Sub SetToReport(item As List(Of Formula), estilo As EStyle, _
                           Optional mostraSeparador As Boolean = True, _
                           Optional mostraNomeSeccao As Boolean = True, _
                           Optional vemDaRenovacaoDeMatriculas As Boolean = False)


        _vemDaRenovacaoDeMatriculas = vemDaRenovacaoDeMatriculas
        _mostraSeparador = mostraSeparador

        ' Default gives navy 9 pt text, no rule under section titles, dotted separators and a
        ' solid box around text answers. VersaoAntiga gives black text, bold 8 pt questions, a
        ' solid 0.75 pt rule under section titles, invisible separators and borderless text
        ' answers.
        Select Case estilo
            Case EStyle.Default
                'Parametros, manter aqui por memória futura
                _reportStyle = New ReportStyle(isBoldSeccaoPergunta:=True, _
                                               isBoldPergunta:=False, _
                                               isBoldResposta:=False, _
                                               defaultFontSizeSeccaoPergunta:=9, _
                                               defaultFontSizePergunta:=9, _
                                               defaultFontSizeResposta:=9, _
                                               defaultFontColor:=Color.Navy, _
                                               defaultBorderColor:=Color.Gainsboro, _
                                               respostasFontColor:=Color.Black, _
                                               defaultBorderStyleBottomSeccaoPergunta:=BorderType.None, _
                                               defaultBorderWidthBottomSeccaoPergunta:=1, _
                                               defaultBorderStyleBottomSeparador:=BorderType.Dotted, _
                                               defaultBorderStyleBottomRespostaTexto:=BorderType.Solid)

                'Parametros, manter aqui por memória futura
            Case EStyle.VersaoAntiga
                _reportStyle = New ReportStyle(isBoldSeccaoPergunta:=True, _
                                               isBoldPergunta:=True, _
                                               isBoldResposta:=False, _
                                               defaultFontSizeSeccaoPergunta:=9, _
                                               defaultFontSizePergunta:=8, _
                                               defaultFontSizeResposta:=8, _
                                               defaultFontColor:=Color.Black, _
                                               defaultBorderColor:=Color.Gainsboro, _
                                               respostasFontColor:=Color.Black, _
                                               defaultBorderStyleBottomSeccaoPergunta:=BorderType.Solid, _
                                               defaultBorderWidthBottomSeccaoPergunta:=0.75, _
                                               defaultBorderStyleBottomSeparador:=BorderType.None, _
                                               defaultBorderStyleBottomRespostaTexto:=BorderType.None)

        End Select

        ' Comes last because the group builders read _reportStyle and the flags assigned above.
        Me.BuildLayout(item)

    End Sub

#Region "Build Layout"

    ''' <summary>
    ''' Orders questions by Ordem, then groups them by section text. GroupBy keeps the order in
    ''' which each section first appears, and the order of questions inside it. Example: Ordem 1 in
    ''' section A, 2 in B and 3 in A gives A(1,3) then B(2), so A is printed once, with both
    ''' questions, before B. The resulting flat list is the printing order: one section group, one
    ''' group per question, then an optional separator. An empty dados adds no groups.
    ''' </summary>
    Private Sub BuildLayout(dados As List(Of Formula))

        'Criar Grupos de seccoes/perguntas
        Dim grupos = New List(Of Telerik.Reporting.Group)()

        '1 - SeccaoPergunta
        '   2 - Pergunta
        '   2 - Pergunta
        '   2 - Pergunta
        '1----------------
        '3 - SeccaoPergunta
        '   4 - Pergunta
        '   4 - Pergunta
        '   4 - Pergunta
        'É importante manter a ordem pela qual o cliente incluíu as perguntas/seccões de perguntas
        For Each seccao_perguntas In dados.OrderBy(Function(x) x.Ordem).GroupBy(Function(x) x.SeccaoPergunta).Select(Function(x) x)

            'Criar grupo para SeccaoPergunta
            Dim groupSeccaoPergunta = GetGroupSeccaoPergunta(seccao_perguntas.Key)

            'Adicionar grupo de Seccao
            grupos.Add(groupSeccaoPergunta)


            ' Questions arrive in Ordem order because the sort was applied before grouping.
            For Each pergunta In seccao_perguntas
                'Criar grupo para Pergunta
                Dim groupPergunta = GetGroupPergunta(pergunta)

                'Adicionar grupo de Pergunta
                grupos.Add(groupPergunta)
            Next

            'Criar grupo para Separador
            If _mostraSeparador Then
                ' A separator follows every section, the last one included.
                Dim groupSeparador = GetGroupSeparador()

                'Adicionar grupo de Separador
                grupos.Add(groupSeparador)
            End If


        Next

        'Definir grupos no relatório
        Me.SetGroupsToReport(grupos)

    End Sub

    ''' <summary>
    ''' Adding groups to Groups does not render their sections, so each header and footer is also
    ''' added to Items. The groups are appended after any that are already present.
    ''' </summary>
    Private Sub SetGroupsToReport(listaGrupos As List(Of Telerik.Reporting.Group))
        Me.Groups.AddRange(listaGrupos.ToArray())
        For Each grupo As Telerik.Reporting.Group In listaGrupos
            Me.Items.Add(grupo.GroupHeader)
            Me.Items.Add(grupo.GroupFooter)
        Next
    End Sub

#End Region

#Region "Group"

#Region "SeccaoPergunta"

    Private Function GetGroupSeccaoPergunta(texto As String) As Telerik.Reporting.Group

        ' The 0.1 cm heights here and in the header are minimal starting sizes; the text box is
        ' docked to the top of the header.
        Dim txt = New TextBox()
        txt.Docking = DockingStyle.Top

        With txt
            .Location = New PointU(Unit.Cm(0.0), Unit.Cm(0.0))
            .Size = New SizeU(Unit.Cm(19.0), Unit.Cm(0.1))
            .Style.BorderStyle.Default = BorderType.None
            .Style.BorderStyle.Bottom = _reportStyle.defaultBorderStyleBottomSeccaoPergunta
            .Style.BorderWidth.Bottom = _reportStyle.defaultBorderWidthBottomSeccaoPergunta
            .Style.BorderStyle.Top = BorderType.None
            .Style.Font.Bold = _reportStyle.isBoldSeccaoPergunta
            .Style.Padding.Top = Unit.Point(2.0)
            .Style.Color = _reportStyle.defaultFontColor
            .Style.Font.Size = _reportStyle.defaultFontSizeSeccaoPergunta
            .Value = texto

            ' These settings run after the normal ones, so they win. They give zero top padding, a
            ' 0.4 cm tall navy band, and white, non-bold, uppercase text with 5 pt left padding.
            If _vemDaRenovacaoDeMatriculas Then
                .Style.Padding.Top = Unit.Point(0.0)
                .Size = New SizeU(Unit.Cm(19.001741409301758), Unit.Cm(0.3998996615409851))
                .Docking = DockingStyle.Top
                .Style.BackgroundColor = System.Drawing.Color.Navy
                .Style.Color = Color.White
                .Style.Font.Bold = False
                .Value = .Value.ToUpper()
                .Style.Padding.Left = Unit.Point(5.0)
                .Style.TextAlign = HorizontalAlign.Left
                .Style.VerticalAlign = VerticalAlign.Middle
            End If
        End With

        Dim listOfReportItems = New List(Of ReportItemBase)

        ' An empty title adds no text box, which leaves an empty 0.1 cm header. Upper-casing above
        ' does not change the length.
        If txt.Value.Length > 0 Then
            listOfReportItems.Add(txt)
        End If

        Dim headerSection As GroupHeaderSection = New GroupHeaderSection() With {
            .Height = Unit.Cm(0.1)
        }

        headerSection.Items.AddRange(listOfReportItems.ToArray())
        headerSection.PrintOnEveryPage = False
        headerSection.Style.BorderStyle.Default = BorderType.None
        headerSection.Style.BorderStyle.Left = BorderType.None
        headerSection.Style.BorderStyle.Right = BorderType.None
        headerSection.Style.BorderWidth.Default = Unit.Point(0.5)
        headerSection.Style.Padding.Left = Unit.Point(0.0)
        ' The 4 pt gap above the title applies only in the normal look; the banner look sits flush
        ' against what comes before it.
        If Not _vemDaRenovacaoDeMatriculas Then
            headerSection.Style.Padding.Top = Unit.Point(4.0)
        End If

        ' The footer is hidden; SetGroupsToReport adds every group's footer to Items, so each
        ' group is given one.
        Dim footerSection = New GroupFooterSection() With {
            .Height = Unit.Cm(0.1),
            .Visible = False,
            .PrintOnEveryPage = False
        }

        ' In the banner look the header's border width is zeroed.
        If _vemDaRenovacaoDeMatriculas Then
            headerSection.Style.BorderWidth.Default = Unit.Point(0.0)
            footerSection.Style.Padding.Bottom = Unit.Point(4.0)
        End If

        Return GetGroup(headerSection, footerSection)

    End Function

#End Region

#Region "Pergunta"

    ''' <summary>
    ''' Builds the group for one question. An outer answers panel holds the question text and the
    ''' answer layout from Layout_GetRespostas, and it sits inside a KeepTogether header so the
    ''' question and its answers are kept on one page.
    ''' </summary>
    Private Function GetGroupPergunta(item As Formula) As Telerik.Reporting.Group

        Dim txtPergunta = New TextBox()
        txtPergunta.Docking = DockingStyle.Top
        With txtPergunta
            .Location = New PointU(Unit.Cm(0.0), Unit.Cm(0.0))
            .Size = New SizeU(Unit.Cm(19.0), Unit.Cm(0.1))
            .Style.BorderStyle.Bottom = BorderType.None
            .Style.BorderStyle.Default = BorderType.None
            .Style.BorderStyle.Top = BorderType.None
            .Style.Padding.Left = Unit.Point(4.0)
            .Style.Padding.Top = Unit.Point(4.0)
            .Style.Font.Bold = _reportStyle.isBoldPergunta

            ' The compact look removes the vertical padding around the question text.
            If _vemDaRenovacaoDeMatriculas Then
                .Style.Padding.Top = Unit.Point(0.0)
                .Style.Padding.Bottom = Unit.Point(0.0)
            End If

            .Style.Color = _reportStyle.defaultFontColor
            .Style.Font.Size = _reportStyle.defaultFontSizePergunta
            .Value = GetTextoPergunta(item)

        End With

        Dim panelRespostas = Layout_GetRespostasPanel()

        ' The question text is left out when Pergunta is null or empty, so the answers can appear
        ' directly under the section title.
        If Not String.IsNullOrEmpty(item.Pergunta) Then
            panelRespostas.Items.Add(txtPergunta)
        End If

        Dim layoutRespostas = Layout_GetRespostas(item)

        ' Layout_GetRespostas returns Nothing for an unrecognised TipoResposta; the panel then
        ' holds only the question text.
        If Not layoutRespostas Is Nothing Then
            panelRespostas.Items.Add(layoutRespostas)
        End If

        Dim footerSection = New GroupFooterSection() With {
            .Height = Unit.Cm(0.1),
            .Visible = False,
            .PrintOnEveryPage = False
        }

        ' KeepTogether asks the renderer not to split this header, and so the question and its
        ' answers, across pages.
        Dim headerSection = New GroupHeaderSection() With {
            .PrintOnEveryPage = False,
            .KeepTogether = True,
            .Height = Unit.Cm(0.49999937415122986)
        }

        headerSection.Items.AddRange(New ReportItemBase() {panelRespostas})

        headerSection.Style.BorderStyle.Left = BorderType.None
        headerSection.Style.BorderStyle.Right = BorderType.None
        headerSection.Style.BorderStyle.Top = BorderType.None
        headerSection.Style.BorderWidth.Default = Unit.Point(0.5)
        headerSection.Style.Padding.Left = Unit.Point(0.0)
        headerSection.Style.Padding.Top = Unit.Point(0.0)

        ' In the compact look the border width is zeroed, and 3 pt of bottom padding spaces the
        ' questions apart.
        If _vemDaRenovacaoDeMatriculas Then
            headerSection.Style.BorderWidth.Default = Unit.Point(0.0)
            headerSection.Style.Padding.Bottom = Unit.Point(3.0)
        End If

        Return GetGroup(headerSection, footerSection)

    End Function

#End Region

#Region "Separador"

    ''' <summary>
    ''' The separator header has no items and shows only as its bottom border. That border is dotted
    ''' in Default; in VersaoAntiga it is None, so the separator just adds a 0.25 cm gap. The gray
    ''' border colour does not come from the style.
    ''' </summary>
    Private Function GetGroupSeparador() As Telerik.Reporting.Group

        Dim groupHeaderSectionSeparador = New GroupHeaderSection() With {
            .Height = Unit.Cm(0.25),
            .PrintOnEveryPage = False
        }

        groupHeaderSectionSeparador.Style.BorderColor.Default = System.Drawing.Color.Gray
        groupHeaderSectionSeparador.Style.BorderStyle.Bottom = _reportStyle.defaultBorderStyleBottomSeparador
        groupHeaderSectionSeparador.Style.BorderStyle.Default = BorderType.None
        groupHeaderSectionSeparador.Style.BorderStyle.Left = BorderType.None
        groupHeaderSectionSeparador.Style.BorderStyle.Right = BorderType.None
        groupHeaderSectionSeparador.Style.BorderStyle.Top = BorderType.None
        groupHeaderSectionSeparador.Style.BorderWidth.Default = Unit.Point(1.0)

        Dim groupFooterSectionSeparador = New GroupFooterSection() With {
            .Height = Unit.Cm(0.1),
            .Visible = False,
            .PrintOnEveryPage = False
        }

        Return GetGroup(groupHeaderSectionSeparador, groupFooterSectionSeparador)

    End Function

#End Region

    ''' <summary>
    ''' Every caller here omits keepTogether, so each group gets Nothing.
    ''' </summary>
    Private Function GetGroup(header As GroupHeaderSection, footer As GroupFooterSection, Optional keepTogether As Telerik.Reporting.GroupKeepTogether = Nothing) As Telerik.Reporting.Group
        Dim grupo As New Telerik.Reporting.Group With {
            .GroupHeader = header,
            .GroupFooter = footer,
            .GroupKeepTogether = keepTogether
        }
        Return grupo
    End Function

#End Region

#Region "Layout"

    ''' <summary>
    ''' Chooses the answer layout by TipoResposta. Values 1, 5 and 6 give a free-text box, 2, 3 and
    ''' 4 give tick boxes, and any other value returns Nothing, which GetGroupPergunta skips.
    ''' </summary>
    Private Function Layout_GetRespostas(item As Formula) As ReportItemBase

        Select Case item.TipoResposta
            Case 1, 5, 6
                Return Layout_GetRespostaTexto(item)
            Case 2, 3, 4
                Return Layout_GetRespostaEscolha(item)
            Case Else
                Return Nothing
        End Select

    End Function

#Region "Escolhas"

    ''' <summary>
    ''' Lays the options out left to right inside the 18 cm answers panel and wraps to a new row
    ''' when the next option would pass the panel width. All positions, widths and heights are
    ''' centimetre values.
    ''' </summary>
    Private Function Layout_GetRespostaEscolha(item As Formula) As ReportItemBase

        Dim painel = Layout_GetRespostasPanel()

        ' With a null or empty option list, an empty panel is still returned and added under the
        ' question.
        If item.OpcoesResposta Is Nothing OrElse Not item.OpcoesResposta.Any Then
            Return painel
        End If

        ' Example with option widths 8, 7 and 5 cm, each 0.45 cm high. The first goes to (0,0),
        ' the second to (8,0), and the third would end at 20 cm, which is more than 18, so it
        ' wraps to (0,0.65).
        Dim itemCurrentWidth = 0.0
        Dim currentX = 0.0
        Dim currentY = 0.0
        Dim rowY = 0.0


        For Each opcao In item.OpcoesResposta

            'Opcão
            Dim textoOpcao = opcao.Opcao

            'Obter Opcao
            Dim control = Layout_GetOpcaoRespostaControl(item, textoOpcao)
            ' This is the right edge the option would reach if it were placed on the current row.
            itemCurrentWidth = currentX + control.Item1.Width.Value
            'Verifica se ultrapassou a página para por na proxima linha
            If itemCurrentWidth > painel.Width.Value Then
                ' Wrap: the new row starts at the left, at the Y that the previous option left in
                ' currentY.
                currentX = 0.0
                rowY = currentY
            Else
                ' Same row: every option on a row shares rowY, and currentY is reset because the
                ' previous iteration moved it down.
                currentY = rowY
            End If

            'Adicionar opcão com posição
            control.Item1.Location = New PointU(Unit.Cm(currentX), Unit.Cm(currentY))
            currentX += control.Item1.Width.Value
            ' After each placement, currentY points 0.2 cm below this option, so the next row
            ' starts below the last option placed on the row.
            currentY += control.Item2.Value + 0.2

            'Adicionar opção de resposta ao panel
            painel.Items.Add(control.Item1)

        Next

        Return painel

    End Function

    ''' <summary>
    ''' Builds one option: a 0.45 cm square box holding the mark, with the label text to its right.
    ''' It returns the panel together with the height that Layout_GetRespostaEscolha uses to move
    ''' down.
    ''' </summary>
    Private Function Layout_GetOpcaoRespostaControl(item As Formula, textoOpcao As String) As Tuple(Of Panel, Unit)

        Dim defaultHeight = Unit.Cm(0.44999998807907104)

        'Margem entra opca e texto
        Dim newHeight As Unit

        'Opção de resposta
        Dim txtOpcao = New TextBox()
        With txtOpcao
            .Location = New PointU(Unit.Cm(0), Unit.Cm(0))
            .Size = New SizeU(Unit.Cm(0.44999998807907104), Unit.Cm(0.44999998807907104))
            .Style.BorderColor.Default = _reportStyle.defaultBorderColor
            .Style.BorderStyle.Default = BorderType.Solid
            .Style.BorderWidth.Default = Unit.Point(0.5)
            .Style.TextAlign = HorizontalAlign.Center
            .Style.VerticalAlign = VerticalAlign.Middle
            .Style.Color = _reportStyle.respostasFontColor
            .Style.Font.Size = _reportStyle.defaultFontSizeResposta
            .Style.Font.Bold = _reportStyle.isBoldResposta

            ' The box shows "X" only when recorded answers are being filled in and one of them
            ' matches this option.
            .Value = GetRespostaOpcao(item, textoOpcao)
        End With

        'Texto da opção também pode ser alterado isoladamente
        Dim txtOpcao_Texto = New TextBox()
        With txtOpcao_Texto
            ' The label starts right where the box ends.
            .Location = New PointU(txtOpcao.Width, Unit.Cm(0))

            .Style.Color = _reportStyle.defaultFontColor
            .Style.Font.Size = _reportStyle.defaultFontSizeResposta
            .Style.Font.Bold = _reportStyle.isBoldResposta
            .Style.VerticalAlign = VerticalAlign.Middle
            .Value = textoOpcao
            ' Multiline lets a long label render on several lines once its width is capped below.
            .Multiline = True
        End With

        'Calcular tamanho com texto
        newHeight = defaultHeight
        ' The label width is an estimate. Above 18 cm the width is capped at 17 cm, and the height
        ' becomes the ceiling of width/17 lines at 0.35 cm each. Example: an estimate of 40 cm
        ' gives 40/17 ≈ 2.35, which rounds up to 3, for a height of 1.05 cm.
        Dim calculatedSize = CalculateWidthByText(txtOpcao_Texto.Value, defaultHeight)
        Dim calculatedWidth = calculatedSize.Width
        'Caso corte o texto, faz WordWrap
        If calculatedSize.Width > New SizeU(Unit.Cm(18.0), defaultHeight).Width Then
            'Obter tamanho com wordWrap
            calculatedSize = New SizeU(Unit.Cm(17.0), defaultHeight)
            'Obter proporção entre tabanho de texto, tamanho ideal
            newHeight = Math.Ceiling((calculatedWidth / calculatedSize.Width.Value).Value) * Unit.Cm(0.349999988079071)
        End If

        'Definir tamanho
        txtOpcao_Texto.Size = calculatedSize


        'Layout de Pergunta
        Dim painel = New Panel()
        ' The panel width is the box width plus the label width. The panel height stays at 0.45
        ' cm; a taller wrapped height only reaches the caller through the tuple, where it sets the
        ' row spacing.
        painel.Width = Unit.Add(txtOpcao.Width, txtOpcao_Texto.Width)
        painel.Height = defaultHeight
        painel.Items.AddRange(New ReportItemBase() {txtOpcao, txtOpcao_Texto})
        painel.Style.Padding.Left = Unit.Point(2)
        painel.Style.VerticalAlign = VerticalAlign.Middle
        painel.Anchoring = AnchoringStyles.Left Or AnchoringStyles.Top

        'Retornar painel com resposta
        Return Tuple.Create(painel, newHeight)

    End Function

#End Region

#Region "Texto"

    ''' <summary>
    ''' The free-text answer is an 18.7 by 0.8 cm box whose border comes from the style and whose
    ''' value is the joined recorded answers.
    ''' </summary>
    Private Function Layout_GetRespostaTexto(item As Formula) As ReportItemBase

        Dim painel = Layout_GetRespostasPanel()

        Dim txtPergunta = New TextBox()
        txtPergunta.Name = "TextBox1"
        With txtPergunta
            .Size = New SizeU(Unit.Cm(18.7), Unit.Cm(0.8))
            .Style.BorderColor.Default = _reportStyle.defaultBorderColor
            .Style.BorderStyle.Default = _reportStyle.defaultBorderStyleBottomRespostaTexto
            .Style.BorderWidth.Default = Unit.Point(0.5)
            .Style.Font.Size = _reportStyle.defaultFontSizeResposta
            .Style.Font.Bold = _reportStyle.isBoldResposta
            .Style.Color = _reportStyle.respostasFontColor
            .Value = GetRespostaTexto(item)
        End With

        painel.Items.Add(txtPergunta)

        Return painel

    End Function

#End Region

    ''' <summary>
    ''' Shared panel factory. It is used both as the outer panel of each question and as the inner
    ''' answer panel; its 18 cm width is the wrap limit in Layout_GetRespostaEscolha.
    ''' </summary>
    Private Function Layout_GetRespostasPanel() As Panel

        Dim panelPergunta = New Panel
        panelPergunta.KeepTogether = True
        panelPergunta.Docking = DockingStyle.Top
        panelPergunta.Width = Unit.Cm(18)
        panelPergunta.Style.Padding.Left = Unit.Point(4.0)
        panelPergunta.Style.Padding.Top = Unit.Point(4.0)

        Return panelPergunta

    End Function

#Region "Texto"

    ''' <summary>
    ''' Returns an empty string when PreencherRespostas is False, which prints a blank form. It
    ''' returns "X" when any non-empty answer equals the option once both are trimmed, so " Sim"
    ''' matches "Sim ".
    ''' </summary>
    Private Function GetRespostaOpcao(item As Formula, opcao As String) As String
        If Not item.PreencherRespostas Then
            Return String.Empty
        End If

        If Not item.Respostas Is Nothing AndAlso item.Respostas.Any(Function(x) Not String.IsNullOrEmpty(x.ValorTexto) AndAlso x.ValorTexto.Trim = opcao.Trim) Then
            Return "X"
        End If

        Return String.Empty

    End Function

    ''' <summary>
    ''' Joins every answer with a comma and no space, so "a" and "b" give "a,b". A null ValorTexto
    ''' adds an empty piece, and a blank form returns an empty string.
    ''' </summary>
    Private Function GetRespostaTexto(item As Formula) As String
        If Not item.PreencherRespostas Then
            Return String.Empty
        End If

        If Not item.Respostas Is Nothing AndAlso item.Respostas.Any Then
            Return String.Join(",", item.Respostas.Select(Function(x) x.ValorTexto))
        End If

        Return String.Empty
    End Function

    Private Function GetTextoPergunta(item As Formula) As String
        Return item.Pergunta
    End Function

    ''' <summary>
    ''' True only for 4. Together with IsEscolhaUnica (2 or 3), these cover the types that
    ''' Layout_GetRespostas draws as tick boxes.
    ''' </summary>
    Private Function IsEscolhaMultipla(tipoResposta As Integer) As Boolean
        Return tipoResposta = 4
    End Function

    Private Function IsEscolhaUnica(tipoResposta As Integer) As Boolean
        Return tipoResposta = 2 OrElse tipoResposta = 3
    End Function

    ''' <summary>
    ''' Estimates width at 6 dots per character plus 20 dots, converts dots to inches with
    ''' Unit.DotsPerInch, then to cm with 2.54. Example: 10 characters give 80 dots, which is
    ''' 80/DotsPerInch×2.54 cm. The height is passed through unchanged.
    ''' </summary>
    Private Function CalculateWidthByText(text As String, height As Unit) As SizeU
        Dim length = text.Length
        Dim multBy6 = length * 6 + 20
        Dim tamanho = New SizeU(Unit.Cm(multBy6 / Unit.DotsPerInch * 2.54), height)
        Return tamanho
    End Function


#End Region

#End Region

    ''' <summary>
    ''' Holds the look that SetToReport chooses: boldness, font sizes, colours and the border styles
    ''' that the builders apply.
    ''' </summary>
    Private Class ReportStyle


        'bold seccao/pergunta/resposta
        Public Property isBoldSeccaoPergunta As Boolean
        Public Property isBoldPergunta As Boolean
        Public Property isBoldResposta As Boolean

        'fontsize seccao/pergunta/resposta
        Public Property defaultFontSizeSeccaoPergunta As Unit
        Public Property defaultFontSizePergunta As Unit
        Public Property defaultFontSizeResposta As Unit

        'defaultFontColor
        Public Property defaultFontColor As Color
        Public Property defaultBorderColor As Color

        'respostasFontColor
        Public Property respostasFontColor As Color

        'BorderStyle
        Public Property defaultBorderStyleBottomSeccaoPergunta As BorderType
        Public Property defaultBorderWidthBottomSeccaoPergunta As Unit

        Public Property defaultBorderStyleBottomSeparador As BorderType

        Public Property defaultBorderStyleBottomRespostaTexto As BorderType

        ''' <summary>
        ''' Takes font sizes and the border width as plain numbers and stores them as point Units,
        ''' so 0.75 becomes a 0.75 pt rule under section titles.
        ''' </summary>
        Public Sub New(isBoldSeccaoPergunta As Boolean,
                       isBoldPergunta As Boolean,
                       isBoldResposta As Boolean,
                       defaultFontSizeSeccaoPergunta As Double,
                       defaultFontSizePergunta As Double,
                       defaultFontSizeResposta As Double,
                       defaultFontColor As Color,
                       defaultBorderColor As Color,
                       respostasFontColor As Color,
                       defaultBorderStyleBottomSeccaoPergunta As BorderType,
                       defaultBorderWidthBottomSeccaoPergunta As Double,
                       defaultBorderStyleBottomSeparador As BorderType,
                       defaultBorderStyleBottomRespostaTexto As BorderType)
            Me.isBoldSeccaoPergunta = isBoldSeccaoPergunta
            Me.isBoldPergunta = isBoldPergunta
            Me.isBoldResposta = isBoldResposta
            Me.defaultFontSizeSeccaoPergunta = Unit.Point(defaultFontSizeSeccaoPergunta)
            Me.defaultFontSizePergunta = Unit.Point(defaultFontSizePergunta)
            Me.defaultFontSizeResposta = Unit.Point(defaultFontSizeResposta)
            Me.defaultFontColor = defaultFontColor
            Me.defaultBorderColor = defaultBorderColor
            Me.respostasFontColor = respostasFontColor
            Me.defaultBorderStyleBottomSeccaoPergunta = defaultBorderStyleBottomSeccaoPergunta
            Me.defaultBorderWidthBottomSeccaoPergunta = Unit.Point(defaultBorderWidthBottomSeccaoPergunta)
            Me.defaultBorderStyleBottomSeparador = defaultBorderStyleBottomSeparador
            Me.defaultBorderStyleBottomRespostaTexto = defaultBorderStyleBottomRespostaTexto
        End Sub

    End Class

End Class
End Namespace
