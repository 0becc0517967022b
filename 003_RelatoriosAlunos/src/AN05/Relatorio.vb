Namespace Relatorios.Alunos.AN05
''' <summary>
''' One A4 portrait page with zero margins. The 29.7 cm detail height and the 21 cm report width
''' match the sheet, and the panel inset of 0.5 cm leaves a white area of 20 x 28.7 cm.
''' </summary>
Public Class Relatorio : Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pb_ImagemGoverno = New Telerik.Reporting.PictureBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txt_FormacaoProfissional = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtDataAssinatura = New Telerik.Reporting.TextBox()
        Me.txt_TextoDiploma = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(29.700000762939453R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundImage.ImageData = CType(My.Resources.Resources.Padrao_FundoRelatorioANgola, System.Drawing.Image)
        Me.detail.Style.BackgroundImage.MimeType = "image/png"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.pb_ImagemGoverno, Me.TextBox2, Me.txt_FormacaoProfissional, Me.TextBox34, Me.TextBox33, Me.TextBox32, Me.TextBox4, Me.txtDataAssinatura, Me.txt_TextoDiploma})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(28.700000762939453R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.White
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.20949125289917R), Telerik.Reporting.Drawing.Unit.Cm(2.6166670322418213R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.599998950958252R), Telerik.Reporting.Drawing.Unit.Cm(0.8997997045516968R))
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "REPÚBLICA DE ANGOLA" & vbCrLf & "MINISTÉRIO DA EDUCAÇÃO"
        '
        'pb_ImagemGoverno
        '
        Me.pb_ImagemGoverno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.008658409118652R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.pb_ImagemGoverno.Name = "pb_ImagemGoverno"
        Me.pb_ImagemGoverno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R))
        Me.pb_ImagemGoverno.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.908658027648926R), Telerik.Reporting.Drawing.Unit.Cm(4.500000476837158R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.9997994899749756R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Name = "French Script MT"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(40.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Diploma"
        '
        'txt_FormacaoProfissional
        '
        Me.txt_FormacaoProfissional.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.508658409118652R), Telerik.Reporting.Drawing.Unit.Cm(8.0R))
        Me.txt_FormacaoProfissional.Name = "txt_FormacaoProfissional"
        Me.txt_FormacaoProfissional.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(1.349503755569458R))
        Me.txt_FormacaoProfissional.Style.Font.Bold = True
        Me.txt_FormacaoProfissional.Style.Font.Italic = False
        Me.txt_FormacaoProfissional.Style.Font.Name = "French Script MT"
        Me.txt_FormacaoProfissional.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(30.0R)
        Me.txt_FormacaoProfissional.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FormacaoProfissional.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FormacaoProfissional.Value = "Formação Média Técnica"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.725693702697754R), Telerik.Reporting.Drawing.Unit.Cm(27.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "_________________________________________"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6450693607330322R), Telerik.Reporting.Drawing.Unit.Cm(27.0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "_________________________________________"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.096110343933105R), Telerik.Reporting.Drawing.Unit.Cm(26.103124618530273R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699997425079346R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "O(A) Director(a) da Escola"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(26.103124618530273R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "O(A) Subdirector(a) Pedagógico(a)"
        '
        'txtDataAssinatura
        '
        Me.txtDataAssinatura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(25.200000762939453R))
        Me.txtDataAssinatura.Name = "txtDataAssinatura"
        Me.txtDataAssinatura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5000009536743164R))
        Me.txtDataAssinatura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDataAssinatura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataAssinatura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataAssinatura.Value = "TextBox32"
        '
        'txt_TextoDiploma
        '
        Me.txt_TextoDiploma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.txt_TextoDiploma.Name = "txt_TextoDiploma"
        Me.txt_TextoDiploma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(12.500000953674316R))
        Me.txt_TextoDiploma.Style.Font.Name = "Times New Roman"
        Me.txt_TextoDiploma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.txt_TextoDiploma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txt_TextoDiploma.Value = ""
        '
        'Relatorio
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "AN05"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Cm
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(21.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The detail section paints the background image across the whole 21 x 29.7 cm page, and
    ''' Panel1 covers it in white except for a 0.5 cm frame on every side (0.5 + 20 + 0.5 = 21, 0.5
    ''' + 28.7 + 0.5 = 29.7).
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent gives this 2 x 2 cm box no image; the constructor assigns one, and
    ''' ScaleProportional fits it without distortion.
    ''' </summary>
    Friend WithEvents pb_ImagemGoverno As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FormacaoProfissional As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox33 and TextBox34 are the two signature rules at 27 cm, just below the titles at about
    ''' 26.1 cm; CanGrow False keeps each at 0.3 cm.
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtDataAssinatura As Telerik.Reporting.TextBox
    ''' <summary>
    ''' It starts empty, and the constructor builds its whole text. At 11.5 cm with a height of 12.5
    ''' cm it ends at 24 cm, above the date line at 25.2 cm.
    ''' </summary>
    Friend WithEvents txt_TextoDiploma As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must run first, because the text boxes filled below only exist after it.
    ''' </summary>
    Sub New(ByVal dados As Relatorios.Alunos.AN05.Construtor)
        ' This call is required by the designer.
        InitializeComponent()


        'Use um objecto local para adicionar os dados vindos do construtor.
        'assim pode inserir mais registos no reltorio
        Dim Dados_relatorio As Relatorios.Alunos.AN05.Construtor = dados


        'Insere a imagem do governo
        pb_ImagemGoverno.Value = My.Resources.Resources.governo_ang
        ' This replaces the designer's placeholder text. There is no space after the comma, so the
        ' line reads "Localidade,Dia de Mes de Ano".
        txtDataAssinatura.Value = Dados_relatorio.LocalidadeEmissaoDiploma & "," & _
                                  Dados_relatorio.DiaEmissaoDiploma & " de " & _
                                  Dados_relatorio.MesEmissaoDiploma & " de " & _
                                  Dados_relatorio.AnoEmissaoDiploma

        'Insere o texto principal do relatório com os valores do construtor
        txt_TextoDiploma.Value = "Instituto " & Dados_relatorio.Instituto & vbCrLf
        ' Each block appends to the text in sentence order, so moving a block reorders the
        ' wording. The & operator turns a Nothing field into an empty gap instead of an error.
        With txt_TextoDiploma
            ' This block continues on the line after "Instituto ..." and names the director, the
            ' subdirector and then the student.
            .Value = .Value & Dados_relatorio.Diretor & " (Director(a)) " & _
                              Dados_relatorio.Subdiretor & " (Subdirector(a) Pedagógico(a)), " & _
                              "fazem saber que " & Dados_relatorio.NomeAluno
        End With

        With txt_TextoDiploma
            ' The separators put the space before the comma, so a father's name of Pedro yields
            ' "... Aluno ,filho de Pedro e de ...".
            .Value = .Value & " ,filho de " & Dados_relatorio.NomePai & " e de " & Dados_relatorio.NomeMae & _
                              " ,natural de " & Dados_relatorio.Naturalidade & _
                              " , Província de " & Dados_relatorio.Provincia
        End With

        With txt_TextoDiploma
            ' The trailing space after "passado pelo" is what separates it from "Arquivo" in the
            ' next block.
            .Value = .Value & " ,nascido em " & Dados_relatorio.DataNascimento & _
                              " ,portador do Bilhete de Identificação nº " & Dados_relatorio.NumeroBI & _
                              " ,passado pelo "

        End With

        With txt_TextoDiploma
            .Value = .Value & "Arquivo de Identificação " & Dados_relatorio.ArquivoEmissaoBI & _
                              " aos " & Dados_relatorio.DataEmissaoBI & _
                              " ,conclui em regime " & Dados_relatorio.Regime
        End With

        With txt_TextoDiploma
            ' The text stops at " com a ", which the next block completes with the final grade.
            .Value = .Value & " ,no ano lectivo " & Dados_relatorio.AnoLetivo & _
                              " o curso de " & Dados_relatorio.Curso & _
                              " ,da Área de Formação " & Dados_relatorio.AreaFormacao & " com a "
        End With

        ' The number and the words are printed as given, and nothing checks that they agree.
        With txt_TextoDiploma
            ' With 14 and catorze the result is "classificação final de 14(catorze) Valores", with
            ' no space before the parenthesis.
            .Value = .Value & "classificação final de " & Dados_relatorio.ClassificacaoFinal_numero & _
                              "(" & Dados_relatorio.ClassificacaoFinal_extenso & _
                              ") Valores, conforme "
        End With

        With txt_TextoDiploma
            .Value = .Value & "consta do processo individual nº " & Dados_relatorio.NumeroProcessoIndividual & _
                              " e da folha nº " & Dados_relatorio.NumFolhaLivroTermos
        End With

        ' The vbCrLf breaks start new paragraphs inside the fixed 17 x 12.5 cm justified box.
        With txt_TextoDiploma
            ' This closes the first paragraph, which holds every value taken from Construtor.
            .Value = .Value & " do Livro de Termos." & vbCrLf
        End With

        With txt_TextoDiploma
            ' The second paragraph is fixed wording and uses no Construtor field.
            .Value = .Value & "Este curso da formação média técnica, corresponde ao 2º ciclo do Ensino Secundário, nos termos" & _
                              " do nº. 3 do artigo 10º"
        End With

        With txt_TextoDiploma
            .Value = .Value & " da Lei de Bases do Sistema de Educação." & vbCrLf
        End With

        With txt_TextoDiploma
            ' The closing paragraph is also fixed text.
            .Value = .Value & "Pelo que, para efeitos legais e de harmonia com a legislação em vigor, lhe mandámos passar" & _
                              " o presente Diploma, que vai "
        End With

        With txt_TextoDiploma
            ' No vbCrLf follows this sentence, so the diploma text ends here without a trailing
            ' blank line.
            .Value = .Value & "por nós assinado e autenticado pelo selo branco em uso nesta Escola."
        End With
    End Sub


End Class
End Namespace
