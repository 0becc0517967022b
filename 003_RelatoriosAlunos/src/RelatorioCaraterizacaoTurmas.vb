' Builds a Telerik class-characterisation report at run time and renders it.
' AdicionarItemCaraterizacao.GerarRelatorio turns ordered DataViewLineHolder sections into table
' rows: each row stacks a category title over one bordered panel per line, and each panel holds a
' legend strip, option label/value pairs that wrap onto new rows, and optional Total and Média
' boxes. LayoutReport then adds page decoration to the same report: LayoutRodape fills the footer,
' and LayoutRepor adds the header (logos, agrupamento, title bar, school, year/class line) and
' immediately renders to PDF or Word. LayoutRodape must therefore run before LayoutRepor for its
' footer to appear in the output. GerarRelatorio takes its orientation flag separately from
' LayoutReport.orientacaoFolha, so panel widths and header/footer widths are chosen independently.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports Caracterizacao.ViewLogic
Namespace Relatorios.Alunos
''' <summary>
''' A4 Telerik report whose header, footer and panel table are left empty by the constructor and
''' filled afterwards by the nested builder classes through the Friend fields below.
''' </summary>
Public Class RelatorioCaraterizacaoTurmas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Receives the header text boxes from LayoutCabecalho and the picture boxes from aplicaImagem.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Receives the contact, address, title and print-time boxes from LayoutRodape.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' One-column table in the detail section; AdicionaATabela puts one category panel into each of
    ''' its body rows.
    ''' </summary>
    Friend WithEvents TabelaPaineis As Telerik.Reporting.Table
    Friend WithEvents caixaTexto As Telerik.Reporting.TextBox

    Public Sub New()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TabelaPaineis = New Telerik.Reporting.Table()
        Me.caixaTexto = New Telerik.Reporting.TextBox()
        ' BeginInit/EndInit bracket the whole setup so the report treats the property changes as
        ' one initialisation.
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2999992370605469R)
        ' The detail section holds only the table, which GerarRelatorio's final pass finds as the
        ' section's first item.
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TabelaPaineis})
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TabelaPaineis
        '
        Me.TabelaPaineis.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5399999618530273R)))
        ' This single body row is not extra: the first AdicionaATabela call (flag False) writes
        ' its panel into it, and only later categories add rows.
        Me.TabelaPaineis.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        tableGroup.Name = "tableGroup"
        Me.TabelaPaineis.ColumnGroups.Add(tableGroup)
        Me.TabelaPaineis.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.caixaTexto})
        Me.TabelaPaineis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TabelaPaineis.Name = "TabelaPaineis"
        ' A Grouping with no expression makes a detail group; AdicionaATabela adds each category's
        ' group as a child of the last row group, which is this one.
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup1.Name = "detailTableGroup"
        Me.TabelaPaineis.RowGroups.Add(tableGroup1)
        Me.TabelaPaineis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R))
        Me.TabelaPaineis.Name = "TabelaPaineis"
        Me.TabelaPaineis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R))
        '
        'RelatorioTelerikRunTime
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioTelerikRunTime"
        ' MarginsU takes left, right, top, bottom, so this gives 10 mm on three sides and none at
        ' the bottom; LayoutCabecalho later sets top to 0 as well.
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        ' Every text item and HTML text box in the report gets 2 pt of left and right padding
        ' through this one rule.
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private Sub InitializeComponent()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Name = "CriarRelatorioRunTime"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R), Telerik.Reporting.Drawing.Unit.Mm(25.399999618530273R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(15.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Class LayoutReport
        Public Class TodosContatos
            Public Property telefone As String
            Public Property email As String
            Public Property fax As String
        End Class
        Class titulo
            Public Property titulo As String
            Public Property localizacao As Char
        End Class
        Public Property Escola As String
        Public Property Agrupamento As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property Morada As String
        Public Property Contatos As New List(Of TodosContatos)
        Public Property ImagemCentro As Byte()
        Public Property ImagemEsquerda As Byte()
        Public Property ImagemDireita As Byte()
        Public Property DadosTitulo As New List(Of titulo)
        Public Property NomeRelatorio As String
        Public Property orientacaoFolha As Boolean
        ''' <summary>
        ''' Adds the header, then renders the whole report to bytes: Word 2007 when toWord is True,
        ''' otherwise PDF. The footer is not added here, so LayoutRodape has to be called on the
        ''' same report first.
        ''' </summary>
        Function LayoutRepor(ByVal relatorio As RelatorioCaraterizacaoTurmas, ByVal layoutREPORT As LayoutReport, Optional toWord As Boolean = False) As Byte()
            LayoutCabecalho(relatorio, layoutREPORT)
            If toWord = True Then
                Return relatorio.ToWord2007()
            End If
            Return relatorio.ToPDF

        End Function

        ''' <summary>
        ''' Lays out the header in millimetres on an A4 page: widths of 275 in landscape and 190 in
        ''' portrait fill the page between the 10 mm side margins. The result goes straight into the
        ''' report's header section.
        ''' </summary>
        Sub LayoutCabecalho(ByVal relatorio As RelatorioCaraterizacaoTurmas, ByVal layoutREPORT As LayoutReport)
            Dim caixaFundo As New Telerik.Reporting.TextBox
            Dim caixaFundoSub As New Telerik.Reporting.TextBox
            Dim caixacentro As New Telerik.Reporting.TextBox
            Dim caixaAno As New Telerik.Reporting.TextBox
            Dim caixaAuxiliar1 As New Telerik.Reporting.TextBox
            Dim caixaAuxiliar2 As New Telerik.Reporting.TextBox With {.CanGrow = True}
            Dim caixaAuxiliar3 As New Telerik.Reporting.TextBox
            Dim caixaAuxiliar4 As New Telerik.Reporting.TextBox
            Dim caixaAuxiliar5 As New Telerik.Reporting.TextBox
            Dim caixaTituloRelatorio As New Telerik.Reporting.TextBox
            Dim caixaRotuloEscola As New Telerik.Reporting.TextBox
            Dim caixaEscola As New Telerik.Reporting.TextBox
            ' Border selector passed to aplicaCaixaTexto: indices 0 to 3 stand for top, right,
            ' bottom and left, and any entry set to a non-empty value gives that side a border.
            Dim dicionarioArray(3) As String
            ' orientacaoFolha True means landscape; the branch below reads the value back from
            ' PageSettings.
            relatorio.PageSettings.Landscape = layoutREPORT.orientacaoFolha
            relatorio.PageSettings.Margins.Bottom = Unit.Mm(0)
            relatorio.PageSettings.Margins.Left = Unit.Mm(10)
            relatorio.PageSettings.Margins.Right = Unit.Mm(10)
            relatorio.PageSettings.Margins.Top = Unit.Mm(0)

            If relatorio.PageSettings.Landscape = True Then
                dicionarioArray(2) = "1"
                ' A 1 mm box at y 25 with a black bottom edge; caixaFundoSub sits on the same spot
                ' with a grey top edge, so together they draw a two-tone rule just under the
                ' logos, which span y 2 to 17.
                aplicaCaixaTexto(caixaFundo, 1, 275, 0, 25, Drawing.BorderType.Solid, Color.Black, dicionarioArray)
                ' Clears indices 0 to 2 so the next call starts with no sides selected; index 3 is
                ' never set in this method.
                Array.Clear(dicionarioArray, 0, 3)
                dicionarioArray(0) = "1"
                aplicaCaixaTexto(caixaFundoSub, 1, 275, 0, 25, Drawing.BorderType.Solid, Color.Gray, dicionarioArray)
                Array.Clear(dicionarioArray, 0, 3)
                caixacentro.Value = layoutREPORT.Agrupamento
                aplicaCaixaTexto(caixacentro, 10, 275, 0, 20, Drawing.BorderType.None, Color.Gray, dicionarioArray)

                ' The school value starts 16 mm in, just past the 15 mm "Escola :" label at x 0.
                Const distanciaInicioLetras As Short = 16
                aplicaCaixaTexto(caixaTituloRelatorio, 8, 275, 0, 28, Drawing.BorderType.None, Color.White, dicionarioArray)
                With caixaTituloRelatorio
                    .Style.BackgroundColor = Color.Navy
                    .Style.Color = Color.White
                    .Value = "Caracterização da Turma"
                    .Style.TextAlign = Drawing.HorizontalAlign.Center
                    .Style.VerticalAlign = Drawing.VerticalAlign.Middle
                End With
                aplicaCaixaTexto(caixaRotuloEscola, 1, 15, 0, 37, Drawing.BorderType.None, Color.White, dicionarioArray)
                caixaRotuloEscola.Value = "Escola :"
                aplicaCaixaTexto(caixaEscola, 1, 260, distanciaInicioLetras, 37, Drawing.BorderType.None, Color.White, dicionarioArray)
                caixaEscola.Value = layoutREPORT.Escola

                aplicaCaixaTexto(caixaAno, 1, 260, 0, 43, Drawing.BorderType.None, Color.White, dicionarioArray)
                ' String + with a Nothing property adds nothing, so a missing Ano, Turma or
                ' AnoLetivo leaves its label followed by empty text.
                caixaAno.Value = "Ano : " + layoutREPORT.Ano + "    /    Turma : " + layoutREPORT.Turma + "    /    Ano Letivo : " + layoutREPORT.AnoLetivo
                ' Logos are 20 mm wide, so in landscape they span 0 to 20, 125 to 145 and 255 to
                ' 275, the last ending at the right edge of the 275 mm header.
                aplicaImagem(layoutREPORT.ImagemCentro, 125, relatorio)
                aplicaImagem(layoutREPORT.ImagemDireita, 255, relatorio)
                aplicaImagem(layoutREPORT.ImagemEsquerda, 0, relatorio)

            Else

                dicionarioArray(2) = "1"
                aplicaCaixaTexto(caixaFundo, 1, 190, 0, 25, Drawing.BorderType.Solid, Color.Black, dicionarioArray)
                Array.Clear(dicionarioArray, 0, 3)
                dicionarioArray(0) = "1"
                aplicaCaixaTexto(caixaFundoSub, 1, 190, 0, 25, Drawing.BorderType.Solid, Color.Gray, dicionarioArray)
                Array.Clear(dicionarioArray, 0, 3)
                caixacentro.Value = layoutREPORT.Agrupamento
                ' In portrait the agrupamento box is 1 mm high, against 10 mm in landscape.
                aplicaCaixaTexto(caixacentro, 1, 190, 0, 20, Drawing.BorderType.None, Color.Gray, dicionarioArray)

                aplicaCaixaTexto(caixaTituloRelatorio, 8, 190, 0, 28, Drawing.BorderType.None, Color.White, dicionarioArray)
                With caixaTituloRelatorio
                    .Style.BackgroundColor = Color.Navy
                    .Style.Color = Color.White
                    .Value = "Caracterização da Turma"
                    .Style.TextAlign = Drawing.HorizontalAlign.Center
                    .Style.VerticalAlign = Drawing.VerticalAlign.Middle
                End With
                Const distanciaInicioLetras As Short = 16
                aplicaCaixaTexto(caixaRotuloEscola, 1, 15, 0, 37, Drawing.BorderType.None, Color.White, dicionarioArray)
                caixaRotuloEscola.Value = "Escola :"
                aplicaCaixaTexto(caixaEscola, 1, 174, distanciaInicioLetras, 37, Drawing.BorderType.None, Color.White, dicionarioArray)
                caixaEscola.Value = layoutREPORT.Escola
                aplicaCaixaTexto(caixaAno, 1, 175, 0, 43, Drawing.BorderType.None, Color.White, dicionarioArray)
                caixaAno.Value = "Ano : " + layoutREPORT.Ano + "    /    Turma : " + layoutREPORT.Turma + "    /    Ano Letivo : " + layoutREPORT.AnoLetivo

                ' Portrait logo positions: 0 to 20, 80 to 100 and 170 to 190, the right one ending
                ' at the 190 mm edge.
                aplicaImagem(layoutREPORT.ImagemCentro, 80, relatorio)
                aplicaImagem(layoutREPORT.ImagemDireita, 170, relatorio)
                aplicaImagem(layoutREPORT.ImagemEsquerda, 0, relatorio)

            End If
            caixacentro.Style.TextAlign = Drawing.HorizontalAlign.Center
            With relatorio.pageHeaderSection1
                .Items.Add(caixaFundo)
                .Items.Add(caixaFundoSub)
                .Items.Add(caixacentro)
                .Items.Add(caixaAno)
                .Items.Add(caixaAuxiliar1)
                .Items.Add(caixaAuxiliar2)
                .Items.Add(caixaAuxiliar3)
                .Items.Add(caixaAuxiliar4)
                .Items.Add(caixaAuxiliar5)
                .Items.Add(caixaTituloRelatorio)
                .Items.Add(caixaRotuloEscola)
                .Items.Add(caixaEscola)
                ' 60 mm header height, well above the 3 cm set in the constructor, so the lowest
                ' line at y 43 fits.
                .Height = Unit.Mm(60)
            End With
            Dim t As ReportItemBase() = {caixaRotuloEscola, caixaEscola,
                                         caixaTituloRelatorio, caixaFundo, caixaFundoSub, caixacentro, caixaAno,
                                         caixaAuxiliar1, caixaAuxiliar2, caixaAuxiliar3, caixaAuxiliar4, caixaAuxiliar5}
            With relatorio.pageHeaderSection1.Items
                .AddRange(t)
            End With

        End Sub
        ''' <summary>
        ''' Fills the footer with the report name, address, first contact and print time, in
        ''' millimetres, and sets orientation from orientacaoFolha. Returns the same report instance
        ''' it was given.
        ''' </summary>
        Function LayoutRodape(ByVal relatorio As RelatorioCaraterizacaoTurmas, ByVal layoutREPORT As LayoutReport) As RelatorioCaraterizacaoTurmas
            Dim dicionarioArray(3) As String
            Dim caixaFundo As New Telerik.Reporting.TextBox
            Dim caixaTitulo As New Telerik.Reporting.TextBox
            Dim caixaMorada As New Telerik.Reporting.TextBox
            Dim caixaTelefone As New Telerik.Reporting.TextBox
            Dim caixafax As New Telerik.Reporting.TextBox
            Dim caixaEmail As New Telerik.Reporting.TextBox
            Dim caixadata As New Telerik.Reporting.TextBox
            caixaTitulo.Value = layoutREPORT.NomeRelatorio
            caixaMorada.Value = layoutREPORT.Morada
            ' DateTime.Now is turned into text with the current culture's date and time format.
            caixadata.Value = "Impresso em:" & DateTime.Now
            ' Only the first contact is shown. With no contacts the contact boxes stay empty.
            If layoutREPORT.Contatos.Count > 0 Then
                With layoutREPORT.Contatos.Item(0)
                    caixaTelefone.Value = "Tel:" & .telefone
                    caixaEmail.Value = "Email:" & .email
                    caixafax.Value = "Fax:" & .fax
                End With
            End If
            ' This branch reads the orientation asked for, so the footer may be laid out before
            ' or after LayoutCabecalho.
            If layoutREPORT.orientacaoFolha = True Then
                ' A 1 mm box at y 0 with a black top edge, drawing a rule across the full footer
                ' width.
                dicionarioArray(0) = "1"
                aplicaCaixaTexto(caixaFundo, 1, 275, 0, 0, Drawing.BorderType.Solid, Color.Black, dicionarioArray)
                Array.Clear(dicionarioArray, 0, 3)

                ' The address box is 120 mm wide, spanning x 70 to 190 in landscape and 30 to 150
                ' in portrait.
                aplicaCaixaTexto(caixaMorada, 5, 120, 70, 1, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)
                ' Telephone, fax and email are right-aligned and each ends at the right edge: 250
                ' + 25 and 215 + 60 give 275 in landscape, 165 + 25 and 130 + 60 give 190 in
                ' portrait. They are stacked at y 1, 4 and 7.
                aplicaCaixaTexto(caixaTelefone, 3, 25, 250, 1, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)

                aplicaCaixaTexto(caixafax, 3, 25, 250, 4, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)

                aplicaCaixaTexto(caixaEmail, 3, 60, 215, 7, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)
            Else
                dicionarioArray(0) = "1"
                aplicaCaixaTexto(caixaFundo, 1, 190, 0, 0, Drawing.BorderType.Solid, Color.Black, dicionarioArray)
                Array.Clear(dicionarioArray, 0, 3)

                aplicaCaixaTexto(caixaMorada, 5, 120, 30, 1, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)
                aplicaCaixaTexto(caixaTelefone, 3, 25, 165, 1, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)
                aplicaCaixaTexto(caixafax, 3, 25, 165, 4, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)

                aplicaCaixaTexto(caixaEmail, 3, 60, 130, 7, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)

            End If
            ' The report name and print time sit at the left, at y 1 and y 7, in both
            ' orientations.
            aplicaCaixaTexto(caixaTitulo, 5, 20, 0, 1, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)
            aplicaCaixaTexto(caixadata, 5, 55, 0, 7, Drawing.BorderType.None, Color.AliceBlue, dicionarioArray)

            caixaEmail.Style.TextAlign = Drawing.HorizontalAlign.Right
            caixafax.Style.TextAlign = Drawing.HorizontalAlign.Right
            caixaTelefone.Style.TextAlign = Drawing.HorizontalAlign.Right
            caixaMorada.Style.TextAlign = Drawing.HorizontalAlign.Center
            With relatorio.pageFooterSection1
                .Items.Add(caixaFundo)
                .Items.Add(caixaEmail)
                .Items.Add(caixafax)
                .Items.Add(caixadata)
                .Items.Add(caixaMorada)
                .Items.Add(caixaTelefone)
                .Items.Add(caixaTitulo)
                ' 15 mm footer height leaves room for the rows at y 1, 4 and 7 plus their height.
                .Height = Unit.Mm(15)
                .Style.Font.Size = Unit.Mm(2.5)
            End With

            ' Sets the same orientation as the header.
            relatorio.PageSettings.Landscape = layoutREPORT.orientacaoFolha
            With relatorio.pageFooterSection1.Items
                .AddRange(New ReportItemBase() {caixaFundo, caixaEmail, caixafax, caixadata, caixaMorada, caixaTitulo, caixaTelefone})

            End With
            Return relatorio
        End Function

        ''' <summary>
        ''' Adds one 20 × 15 mm picture box at (x, 2 mm) in the header. A Nothing image still adds
        ''' the box, left without a picture.
        ''' </summary>
        Private Sub aplicaImagem(ByVal img As Byte(), ByVal x As Double, ByVal relatorio As RelatorioCaraterizacaoTurmas)
            Dim objetoImagem As New Telerik.Reporting.PictureBox
            With objetoImagem
                If Not IsNothing(img) Then
                    ' The stream is left open; a GDI+ Bitmap built from a stream needs that stream
                    ' for as long as the bitmap is used.
                    Dim ms As New System.IO.MemoryStream(img)
                    .Value = New Bitmap(ms)
                Else
                    .Value = Nothing
                End If
                .Location = New PointU(Unit.Mm(x), Unit.Mm(2))
                .Size = New SizeU(Unit.Mm(20), Unit.Mm(15))
                ' Stretch fills the 20 × 15 mm box exactly, without keeping the image's aspect
                ' ratio.
                .Sizing = ImageSizeMode.Stretch
                .MimeType = "image/jpeg"
            End With
            Dim t As ReportItemBase() = {objetoImagem}
            With relatorio.pageHeaderSection1.Items
                .AddRange(t)

            End With
        End Sub
        ''' <summary>
        ''' Sets size and position in millimetres and an 8 pt font on caixa, then applies the border
        ''' style and colour to each side whose ladosAcontornar entry is non-empty. ladosAcontornar
        ''' needs at least four entries.
        ''' </summary>
        Private Sub aplicaCaixaTexto(ByVal caixa As Telerik.Reporting.TextBox, ByVal altura As Short, ByVal largura As Short, ByVal x As Short, ByVal y As Short, ByVal contorno As Drawing.BorderType, ByVal corContorno As Color, ByVal ladosAcontornar As String())

            With caixa
                .Height = Unit.Mm(altura)
                .Width = Unit.Mm(largura)
                .Location = New PointU(Unit.Mm(x), Unit.Mm(y))
                .Style.Font.Size = Unit.Point(8)
                ' Entries left at Nothing compare equal to "" in Visual Basic, so unset sides get
                ' no border.
                If ladosAcontornar(0) <> "" Then
                    .Style.BorderStyle.Top = contorno
                    .Style.BorderColor.Top = corContorno
                End If
                If ladosAcontornar(1) <> "" Then
                    .Style.BorderStyle.Right = contorno
                    .Style.BorderColor.Right = corContorno
                End If
                If ladosAcontornar(2) <> "" Then
                    .Style.BorderStyle.Bottom = contorno
                    .Style.BorderColor.Bottom = corContorno
                End If
                If ladosAcontornar(3) <> "" Then
                    .Style.BorderStyle.Left = contorno
                    .Style.BorderColor.Left = corContorno
                End If
            End With

        End Sub
    End Class

    ''' <summary>
    ''' Builds the panels of the characterisation table from DataViewLine data and places them in
    ''' the report's TabelaPaineis, one table row per category.
    ''' </summary>
    Class AdicionarItemCaraterizacao
        ''' <summary>
        ''' Despite the names, locationCm and sizeCm are read as millimetres. personalizavel False
        ''' gives a bordered, centred value box; True gives a right-aligned label box with no
        ''' border.
        ''' </summary>
        Private Function CreateTextBox(ByVal content As String, ByVal locationCm As System.Drawing.Point, ByVal sizeCm As System.Drawing.Point, personalizavel As Boolean) As Telerik.Reporting.TextBox
            Dim Textbox_ As New Telerik.Reporting.TextBox()
            If personalizavel = False Then
                With Textbox_
                    .Style.BackgroundColor = Color.White
                    .Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid

                    ' 0.01 mm gives a hairline border around each value.
                    .Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Mm(0.01)
                    .Style.VerticalAlign = Drawing.VerticalAlign.Middle
                    .Style.TextAlign = Drawing.HorizontalAlign.Center
                    .Style.Font.Size = Unit.Point(8)

                End With
            Else
                With Textbox_
                    ' Count on a String counts characters: a label of 9 to 13 characters gets 6
                    ' pt, one of 8 or fewer or 14 or more keeps 8 pt. GerarRelatorio's last pass
                    ' looks for these 6 pt boxes.
                    If content.Count > 8 And content.Count <= 13 Then
                        .Style.Font.Size = Unit.Point(6)
                        ' The name joins X and Y as text: a box at (67, 2) is named "Caixa672".
                        .Name = "Caixa" & locationCm.X & locationCm.Y
                    Else
                        .Style.Font.Size = Unit.Point(8)
                    End If
                    .Style.VerticalAlign = Drawing.VerticalAlign.Middle
                    .Style.TextAlign = Drawing.HorizontalAlign.Right

                End With
            End If
            Textbox_.Value = content
            Textbox_.Location = New PointU(Unit.Mm(locationCm.X), Unit.Mm(locationCm.Y))
            Textbox_.Size = New SizeU(Unit.Mm(sizeCm.X), Unit.Mm(sizeCm.Y))

            Textbox_.Style.Color = Color.Black

            ' Multiline lets long labels wrap inside their fixed box instead of running on one
            ' line.
            Textbox_.Multiline = True


            Return Textbox_
        End Function
#Region "funcoes privadas"
        ''' <summary>
        ''' Decides whether the panel wraps to a new row of options after the item just added, using
        ''' the panel's item count as indicePosicao. On a wrap it rewrites coordenadas in place (x
        ''' back to 40, y down 15) and returns the panel height grown by 20 mm in portrait or 22 mm
        ''' in landscape; otherwise it returns alturaPainel unchanged.
        ''' </summary>
        Private Function coordenadaXY(ByVal orientacaoH As Boolean, ByVal campos As DataViewLine, indicePosicao As Short, ByVal coordenadas As Short(), ByVal alturaPainel As Drawing.Unit) As Drawing.Unit
            If orientacaoH = False Then
                If campos.Items.Count >= 3 Then
                    ' Each option adds two boxes, so 8, 16, 24… items mean 4, 8, 12… options:
                    ' portrait wraps after every 4 options.
                    If (indicePosicao = 8 Or indicePosicao = 16 Or indicePosicao = 24 Or indicePosicao = 32 Or indicePosicao = 40 Or indicePosicao = 48 Or indicePosicao = 56 Or indicePosicao = 64 Or indicePosicao = 72 Or indicePosicao = 80 Or indicePosicao = 88) Then
                        coordenadas(0) = 40
                        coordenadas(1) = coordenadas(1) + 15
                        Return alturaPainel + Unit.Mm(20)
                    End If
                End If

            Else
                If campos.Items.Count >= 7 Then
                    ' 14, 28, 42… items mean 7, 14, 21… options: landscape wraps after every 7.
                    If (indicePosicao = 14 Or indicePosicao = 28 Or indicePosicao = 42 Or indicePosicao = 56 Or indicePosicao = 70 Or indicePosicao = 84 Or indicePosicao = 98) Then
                        coordenadas(0) = 40
                        coordenadas(1) = coordenadas(1) + 15
                        Return alturaPainel + Unit.Mm(22)

                    End If
                End If
            End If


            Return alturaPainel

        End Function
#End Region
        ''' <summary>
        ''' Draws a solid navy border on all four sides of the panel and returns the same panel.
        ''' </summary>
        Private Function PersonalizacaoPainel(ByVal painel As Telerik.Reporting.Panel, orientacaoH As Boolean) As Telerik.Reporting.Panel
            With painel.Style
                .BorderStyle.Bottom = Drawing.BorderType.Solid
                .BorderStyle.Left = Drawing.BorderType.Solid
                .BorderStyle.Right = Drawing.BorderType.Solid
                .BorderStyle.Top = Drawing.BorderType.Solid
                .BorderColor.Default = Color.Navy
            End With

            Return painel
        End Function

        ''' <summary>
        ''' Places each (label, value) item of the line side by side, starting at CoordenadasParam
        ''' and advancing it in place. Trace from {40, 2}: labels at x 40, 67, 94, 121 with values
        ''' at 61, 88, 115, 142; in portrait the fourth pair ends at 148, then the wrap moves to
        ''' {40, 17}. That keeps options left of the Média column at 151.
        ''' </summary>
        Private Function PosicionamentoComponentes(ByVal CoordenadasParam As Short(), ListaObjetos As DataViewLine, ByVal painel As Telerik.Reporting.Panel, orientacaoH As Boolean) As Telerik.Reporting.Panel
            For Each celula In ListaObjetos.Items
                ' Label box 20 mm wide and value box 6 mm, with a 1 mm gap between them, so each
                ' option takes 27 mm.
                Dim tb1 As TextBox = CreateTextBox(celula.Item1, New System.Drawing.Point(CoordenadasParam(0), CoordenadasParam(1)), New System.Drawing.Point(20, 10), True)
                CoordenadasParam(0) = CoordenadasParam(0) + 21
                Dim tb2 As TextBox = CreateTextBox(celula.Item2, New System.Drawing.Point(CoordenadasParam(0), CoordenadasParam(1)), New System.Drawing.Point(6, 10), False)
                CoordenadasParam(0) = CoordenadasParam(0) + 6
                painel.Items.Add(tb1)
                painel.Items.Add(tb2)
                ' Must run after both boxes are added, because coordenadaXY decides the wrap from
                ' the current item count.
                painel.Height = coordenadaXY(orientacaoH, ListaObjetos, painel.Items.Count, CoordenadasParam, painel.Height)
            Next

            Return painel
        End Function

        ''' <summary>
        ''' Stacks the category title and its panels into one parent panel and puts it in the
        ''' table's last body row. flag False reuses the row made by the constructor; True adds a
        ''' new row first. Returns the same report instance.
        ''' </summary>
        Public Function AdicionaATabela(ByVal Componente As PainelObjeto, ByVal flag As Boolean, ByVal relatorioReal As RelatorioCaraterizacaoTurmas) As RelatorioCaraterizacaoTurmas
            Dim celulaGroup As New Telerik.Reporting.TableGroup()
            Dim celulaRow As New Telerik.Reporting.TableBodyRow

            ' GroupKeepTogether and painelPai.KeepTogether ask the renderer to keep a category on
            ' one page where it fits.
            celulaGroup.GroupKeepTogether = True
            Dim painelPai As New Telerik.Reporting.Panel
            With painelPai
                .Location = New PointU(Unit.Mm(0), Unit.Mm(0))
            End With
            Dim distPaiNaCelula As Integer = 0
            painelPai.Items.Add(Componente.Titulo)
            ' The title takes the top 10 mm, matching labelTitulo's 10 mm height in
            ' GerarRelatorio.
            distPaiNaCelula = distPaiNaCelula + 10

            ' Each panel starts where the previous one ends. Example: title 0 to 10, a 14 mm panel
            ' at 10, the next panel at 24. Heights are in millimetres, since every panel height is
            ' set with Unit.Mm.
            For Each p In Componente.Paineis
                With p
                    .Location = New PointU(Unit.Mm(0), Unit.Mm(distPaiNaCelula))
                End With
                painelPai.Items.Add(p)
                distPaiNaCelula = distPaiNaCelula + p.Height.Value
            Next
            painelPai.KeepTogether = True
            With relatorioReal
                ' SetCellContent targets Rows.Count - 1, so the row has to exist before the call;
                ' that is why the row is added here first.
                If flag = True Then .TabelaPaineis.Body.Rows.Add(celulaRow)
                .TabelaPaineis.Body.SetCellContent(relatorioReal.TabelaPaineis.Body.Rows.Count - 1, 0, painelPai)
                .TabelaPaineis.Items.Add(painelPai)
                ' Each category group is added under the last row group, which is the detail group
                ' created in the constructor.
                .TabelaPaineis.RowGroups(relatorioReal.TabelaPaineis.RowGroups.Count - 1).ChildGroups.Add(celulaGroup)
                .Items.Add(relatorioReal.detail)
            End With
            Return relatorioReal

        End Function

        ''' <summary>
        ''' Builds one table row per section (001's report lines, one holder per category), in
        ''' ascending Ordem. OrderBy is stable, so sections with equal Ordem keep their input order.
        ''' A line's "Total" and "Média" other items print beside its options. An empty list gives
        ''' the report with only the constructor's empty row.
        ''' </summary>
        Public Function GerarRelatorio(ByVal Objetos As List(Of DataViewLineHolder), ByVal orientacaoH As Boolean) As RelatorioCaraterizacaoTurmas
            ' Starting point for each line's options: x 40 is just right of the 40 mm legend
            ' strip, and y 2 is the top margin inside the panel.
            Dim posicoes As Short() = {40, 2}
            Dim relatorioCaraterizacao As New RelatorioCaraterizacaoTurmas
            ' False only for the first category, so it fills the constructor's existing table row.
            Dim descobreSeContem As Boolean = False
            Dim l_CategorizacaoCaraterizacao As New List(Of DataViewLine)
            Dim painelFinal As New PainelObjeto


            For Each coluna_T In Objetos.OrderBy(Function(x) x.Ordem)
                l_CategorizacaoCaraterizacao = coluna_T.ListaDeLinhas
                Dim labelTitulo As New Telerik.Reporting.TextBox()
                labelTitulo.Value = coluna_T.Categoria
                ' 40 × 10 mm title, bottom-aligned so the text sits against the first panel below
                ' it.
                labelTitulo.Size = New SizeU(Unit.Mm(40), Unit.Mm(10))
                labelTitulo.Style.VerticalAlign = Drawing.VerticalAlign.Bottom
                painelFinal.Titulo = labelTitulo
                For Each celula In l_CategorizacaoCaraterizacao
                    ' Each line gets its own copy of {40, 2}, because PosicionamentoComponentes
                    ' and coordenadaXY change the array in place.
                    Dim painelTitulo As Short() = posicoes.Clone
                    Dim painelCategoria As New Telerik.Reporting.Panel

                    With painelCategoria
                        .Name = celula.Legenda
                        ' Starts at 4 mm; coordenadaXY adds 20 or 22 per wrap, and 10 more is
                        ' added after Total/Média.
                        .Height = Unit.Mm(4)
                        .Width = Unit.Mm(190)
                    End With
                    PersonalizacaoPainel(painelCategoria, orientacaoH)
                    painelCategoria = PosicionamentoComponentes(painelTitulo, celula, painelCategoria, orientacaoH)
                    ' Index 0/1 are the x of the Total label and value, 2/3 those of Média. In
                    ' landscape, Média at 230 sits just past the 229 mm end of seven options (40 +
                    ' 7 × 27).
                    Dim coordenadasRestantes(3) As Short
                    If orientacaoH = True Then
                        coordenadasRestantes(0) = 250
                        coordenadasRestantes(1) = 261
                        coordenadasRestantes(2) = 230
                        coordenadasRestantes(3) = 241
                        painelCategoria.Width = Unit.Mm(270)

                    End If
                    If orientacaoH = False Then
                        coordenadasRestantes(0) = 171
                        coordenadasRestantes(1) = 182
                        coordenadasRestantes(2) = 151
                        coordenadasRestantes(3) = 162

                    End If
                    ' Only the first "Total" entry is shown. It is placed on painelTitulo(1), the
                    ' y of the last options row after any wraps.
                    Dim total = celula.OtherItems.FirstOrDefault(Function(o) o.Item1 = "Total")
                    If total IsNot Nothing Then
                        Dim caixaLabelTotal = CreateTextBox("Total", New System.Drawing.Point(coordenadasRestantes(0), painelTitulo(1)), New System.Drawing.Point(10, 8), True)
                        Dim tx = CreateTextBox(total.Item2, New System.Drawing.Point(coordenadasRestantes(1), painelTitulo(1)), New System.Drawing.Point(6, 10), False)
                        painelCategoria.Items.Add(caixaLabelTotal)
                        painelCategoria.Items.Add(tx)

                    End If
                    Dim media = celula.OtherItems.FirstOrDefault(Function(o) o.Item1 = "Média")
                    ' Média is shown only when its value is not 0. CDbl needs Item2 to read as a
                    ' number, or the conversion throws.
                    If media IsNot Nothing AndAlso CDbl(media.Item2) <> 0 Then
                        Dim caixaLabelMedia = CreateTextBox("Média", New System.Drawing.Point(coordenadasRestantes(2), painelTitulo(1)), New System.Drawing.Point(10, 8), True)
                        Dim tx = CreateTextBox(media.Item2, New System.Drawing.Point(coordenadasRestantes(3), painelTitulo(1)), New System.Drawing.Point(10, 10), False)
                        painelCategoria.Items.Add(caixaLabelMedia)
                        painelCategoria.Items.Add(tx)

                    End If


                    ' 10 mm more for the last row of boxes, which are 10 mm high; without it the
                    ' last row would spill past the panel's bottom border.
                    painelCategoria.Height = painelCategoria.Height + Unit.Mm(10)
                    ' Legend strip down the left 40 mm. It is created with height 0 and then set
                    ' to the final panel height, so it has to come after all height changes.
                    Dim tb1 = CreateTextBox(celula.Legenda, New System.Drawing.Point(0, 0), New System.Drawing.Point(40, 0), True)
                    With tb1
                        .Style.Color = Color.Navy
                        .Style.TextAlign = Drawing.HorizontalAlign.Center
                        .Height = painelCategoria.Height
                        .Style.Font.Size = Unit.Point(10)
                        .Style.BackgroundColor = Color.Gainsboro
                    End With
                    painelCategoria.Items.Add(tb1)
                    ' The panel is kept until its whole category is finished; AdicionaATabela
                    ' places the category as a single table row.
                    painelFinal.Paineis.Add(painelCategoria)
                Next
                relatorioCaraterizacao = AdicionaATabela(painelFinal, descobreSeContem, relatorioCaraterizacao)
                ' A fresh holder for each category, because AdicionaATabela keeps the previous
                ' holder's panels inside the report.
                painelFinal = New PainelObjeto
                descobreSeContem = True
            Next
            ' Final pass: in any line panel that has a 6 pt box (a 9 to 13 character label), every
            ' text box, the legend and Total/Média included, is set to 6 pt so the line uses one
            ' font size.
            Dim detalhe As Telerik.Reporting.ReportItemBase
            detalhe = relatorioCaraterizacao.Items.FirstOrDefault(Function(x) x.Name = "detail")
            If detalhe Is Nothing Then
                Return relatorioCaraterizacao
            End If
            ' The detail section's first item is TabelaPaineis. Its panel items are the
            ' per-category parent panels, and their panel items are the line panels.
            Dim panelprincipal = detalhe.Items.FirstOrDefault
            If panelprincipal Is Nothing Then
                Return relatorioCaraterizacao
            End If
            For Each tablix In panelprincipal.Items.Where(Function(x) TypeOf x Is Telerik.Reporting.Panel)
                For Each dentroPainel In tablix.Items.Where(Function(x) TypeOf x Is Telerik.Reporting.Panel)
                    Dim Lista = dentroPainel.Items.Where(Function(x) TypeOf x Is Telerik.Reporting.TextBox).Select(Function(t) CType(t, Telerik.Reporting.TextBox))
                    Dim reduzidas = Lista.Where(Function(x) x.Style.Font.Size = Unit.Point(6)).Count
                    If reduzidas > 0 Then
                        ' ToList takes a snapshot before the change, so the filtered query is not
                        ' re-evaluated while sizes change.
                        Lista.Where(Function(x) x.Style.Font.Size <> Unit.Point(6)).ToList.ForEach(Sub(x As Telerik.Reporting.TextBox) x.Style.Font.Size = Unit.Point(6))

                    End If

                Next

            Next

            Return relatorioCaraterizacao
        End Function

    End Class

    ''' <summary>
    ''' One report section. Ordem sets the row order and Itens the categories shown in it. The
    ''' report takes the same thing as 001's DataViewLineHolder (its Itens as DataViewLine).
    ''' </summary>
    Public Class CaraterizacaoTurmas_DataSource
        Public Property Titulo As String
        Public Property Itens As New List(Of CategoriaCaraterizacao)
        Public Property Ordem As Integer
    End Class
    ''' <summary>
    ''' Holds one category's title, its options as designation/value pairs, and its total and mean.
    ''' </summary>
    Public Class CategoriaCaraterizacao
        Public Property Titulo As String
        Public Property Opcoes As New List(Of OpcaoCaraterizacao)
        Public Property Total As String
        Public Property Media As Double
        Public Property ExibirTotal As Boolean

        Public Class OpcaoCaraterizacao
            Public Property Designacao As String
            Public Property Valor As String
        End Class
    End Class
    ''' <summary>
    ''' Carries one category from GerarRelatorio to AdicionaATabela: the title box that goes on top,
    ''' and the line panels stacked below it in list order.
    ''' </summary>
    Public Class PainelObjeto
        Public Property Titulo As Telerik.Reporting.TextBox
        Public Property Paineis As New List(Of Telerik.Reporting.Panel)

    End Class

End Class
End Namespace
