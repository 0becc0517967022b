Imports ManuaisEscolares
Imports ManuaisEscolares.Services
Imports NPOI.XSSF.UserModel
Imports SWF = System.Windows.Forms

Public Class EcrasTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh Escola: its own
    ''' database directory, pt-PT culture and request.
    ''' </summary>
    Private ReadOnly bd As New Escola

    ''' <summary>
    ''' Joins the first four cells of each row with "|"; CStr turns an empty cell into an empty
    ''' string.
    ''' </summary>
    Private Shared Function Linhas(grid As Gizmox.WebGUI.Forms.DataGridView) As String()
        Return Enumerable.Range(0, grid.Rows.Count).Select(Function(i) String.Join("|", Enumerable.Range(0, 4).Select(Function(c) CStr(grid.Rows(i).Cells(c).Value)))).ToArray()
    End Function

    <Fact>
    Public Sub ListaOsManuaisDoAnoEFiltraAoCarregarEnter()
        Dim lista As New JListarManuais
        ' Janela is SASE, school year 2024. The seed has year rows 10 and 11 for 2024 and row 12
        ' for 2023, so two rows are listed and manual 1 appears once.
        lista.PopulateForm(Escola.Janela(), Nothing)
        Assert.Equal({"Matemática 7|Matemática|111|7", "Português 8|Português|222|8"}, Linhas(Achar(Of Gizmox.WebGUI.Forms.DataGridView)(lista, "DGDados")))

        lista.txtProcurar.Text = "portu"
        ' The filter is applied on Enter, and lowercase "portu" still matches Português, so the
        ' match ignores case.
        Disparar(lista.txtProcurar, "OnKeyDown", New SWF.KeyEventArgs(SWF.Keys.Enter))
        Assert.Equal({"Português 8|Português|222|8"}, Linhas(Achar(Of Gizmox.WebGUI.Forms.DataGridView)(lista, "DGDados")))
    End Sub

    <Fact>
    Public Sub DuploCliqueAbreOEditorQueGravaORegistaEFechaALista()
        Dim lista As New JListarManuais
        lista.PopulateForm(Escola.Janela(), Nothing)
        Dim gravou = False
        AddHandler lista.GravouDados, Sub() gravou = True

        Dim abriu = False
        ' The list is shown modally, as the menu opens it; saving closes the editor, then the list.
        Modal(lista, Sub(l) abriu = QuandoAbrir(Of JEditarManual)(Sub(editor)
                                                                      Assert.Equal("Matemática 7", editor.txtTitulo.Text)
                                                                      Assert.False(editor.txtDisciplina.ReadOnly)
                                                                      editor.txtTitulo.Text = "Matemática 7 (nova edição)"
                                                                      ' Under pt-PT the comma is the decimal separator, so
                                                                      ' 13,75 is stored as 13.75.
                                                                      editor.txtPreco.Text = "13,75"
                                                                      editor.btGravar.PerformClick()
                                                                  End Sub,
                                                                  Sub() Disparar(Achar(Of Gizmox.WebGUI.Forms.DataGridView)(l, "DGDados"), "OnCellContentDoubleClick", New SWF.DataGridViewCellEventArgs(0, 0))))

        Assert.True(abriu)
        Assert.True(gravou)
        ' Saving from the editor closes and disposes the list too.
        Assert.True(lista.IsDisposed)
        Assert.Equal("Matemática 7 (nova edição)", bd.Q("select Titulo from D_ManualEscolar where PK_ManualEscolar = 1").Rows(0)(0))
        ' The price lands on row 10, the 2024 year row, not on row 12 of 2023.
        Assert.Equal(13.75, CDbl(bd.Q("select Preco from D_ManualEscolarAnoLetivo where PK_ManualEscolarAnoLetivo = 10").Rows(0)(0)))
        Dim log = bd.Q("select DescricaoLog, FK_TabelaRegisto, CreatedBy from S_Log").Rows(0)
        ' FK_TabelaRegisto is the year row's key, and CreatedBy joins the IP and the user with " »
        ' ".
        Assert.Equal({"Alteração de Manual", "10", "10.0.0.9 » ana"}, log.ItemArray.Select(Function(v) CStr(v)))
    End Sub

    ''' <summary>
    ''' Opens the import screen for SASE 2024 with Regular or Profissional chosen, feeds it the
    ''' file, and returns it once its list is filled. erros gets the text of the errors window if
    ''' one opened, otherwise an empty string.
    ''' </summary>
    Private Function Importar(ficheiro As String, regular As Boolean, ByRef erros As String) As JImportarManuais
        Dim janela As New JImportarManuais
        janela.PopulateForm(TipoPrograma.SASE, 2024, 2024, "2024/2025", "10.0.0.9", "ana")
        janela.rdRegular.Checked = regular
        janela.rdProfissional.Checked = Not regular
        Dim texto As String = ""
        QuandoAbrir(Of JErrosProgressBar)(Sub(e) texto = e.txtErros.Text,
                                          Sub()
                                              ' CSV is chosen for a .csv name and Excel for any
                                              ' other.
                                              janela.OpenFileDialog1.Tag = If(ficheiro.EndsWith(".csv"), "CSV", "Excel")
                                              janela.OpenFileDialog1.Accept(ficheiro)
                                              ' AndAlso binds tighter than OrElse, so the wait
                                              ' ends when rows are listed, or when there are
                                              ' import errors and their window's text has been
                                              ' read.
                                              Esperar(Function() janela.LV_Manuais.Items.Count > 0 OrElse janela.ErrosImportar <> "" AndAlso texto <> "")
                                              ' Rows must be listed before the screen is returned;
                                              ' each wait gives up after 10 seconds.
                                              Esperar(Function() janela.LV_Manuais.Items.Count > 0)
                                          End Sub)
        erros = texto
        Return janela
    End Function

    <Fact>
    Public Sub ImportaUmCsvMarcaAsLinhasInvalidasEGravaAsEscolhidas()
        Dim csv = Path.Combine(bd.Directorio, "manuais.csv")
        ' The file is semicolon-separated in the system's default encoding. The first price
        ' carries a dot and a euro sign, the second a comma, and the third row has no year.
        File.WriteAllLines(csv, {"Ano / Disciplina;Título;ISBN;Autores;Editora;Preço",
                                 "7.º Ano - Ciências;Ciências 7;333;Eva;Lia;11.40 €",
                                 "8.º Ano - Inglês;Inglês 8;444;;Milo;9,90",
                                 "Sem ano;Livro;555;Rui;Lia;5"}, Text.Encoding.Default)
        Dim erros As String = Nothing
        Dim janela = Importar(csv, True, erros)

        ' A row without "º Ano - " is rejected before its fields are read, so it is listed blank.
        Assert.Contains("O Manual '', tem preço  inválido", erros)
        Assert.Contains("o ano escolar Desconhecido não é válido", erros)
        Assert.Equal({"Ciências 7", "Inglês 8", ""}, janela.lst.Select(Function(m) m.Titulo))
        Assert.Equal({False, False, True}, janela.lst.Select(Function(m) m.TemCamposInvalidos))
        ' "11.40 €" reads as 11.4 even under pt-PT.
        Assert.Equal(11.4, janela.lst(0).Preco)
        Assert.Equal("", janela.lst(1).Autores)
        ' Invalid rows are listed too, three items in all.
        Assert.Equal(3, janela.LV_Manuais.Items.Count)

        ' Shown modally, as the menu opens it: Gravar asks first; without a school it warns and
        ' stays, with one it saves and closes.
        Dim aviso As String = Nothing
        ' Checking all items leaves two checked, because the invalid row is not included.
        Modal(janela, Sub(j)
                          j.AtivarVistos(True)
                          Assert.Equal(2, j.VerificarVistos().Count)
                          ' Confirmar answers Sim to the question and reads the warning that
                          ' follows, since no school is chosen yet.
                          Confirmar(Of MyOwnMessageBox)(AddressOf j.btGravar.PerformClick, Sub(w) aviso = w.LblMessageText.Text)
                          Assert.False(j.Guardado)
                          ' Index 1 is the second school, which the saved rows carry as
                          ' FK_EscolaAgrupamento 2.
                          j.chkLstEscolas.SetItemChecked(1, True)
                          ' A message box here would append its text after " / ". The later
                          ' equality with the plain warning shows the successful save opens none.
                          Confirmar(Of MyOwnMessageBox)(AddressOf j.btGravar.PerformClick, Sub(w) aviso &= " / " & w.LblMessageText.Text)
                      End Sub)

        Assert.Equal("Indique no minimo uma escola para os manuais selecionados", aviso)
        Assert.True(janela.Sucesso)
        Assert.True(janela.IsDisposed)
        ' Both rows are saved for school 2 and year 2024, with years 7 and 8 and the parsed
        ' prices; invariant culture keeps the decimal point.
        Dim gravados = bd.Q("select m.Titulo, m.Autores, a.FK_EscolaAgrupamento, a.AnoLectivo, a.FK_AnoEscolar, a.Preco from D_ManualEscolar m join D_ManualEscolarAnoLetivo a on a.FK_ManualEscolar = m.PK_ManualEscolar where m.Isbn in ('333', '444') order by m.Isbn")
        ' The Replace puts the first row's author into the expected string; the second row's
        ' author was blank in the file and stays empty.
        Assert.Equal({"Ciências 7||2|2024|7|11.4", "Inglês 8||2|2024|8|9.9"}.Select(Function(s) s.Replace("||", "|Eva|")).First(), String.Join("|", gravados.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
        Assert.Equal("Inglês 8||2|2024|8|9.9", String.Join("|", gravados.Rows(1).ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
        Dim log = bd.Q("select DescricaoLog, NomeFicheiro, Ficheiro from S_Log").Rows(0)
        Assert.Equal("Registo de Importação/Alteração de Manuais", log(0))
        Assert.Equal("manuais.csv", log(1))
        ' The log keeps the file's name and its exact bytes.
        Assert.Equal(File.ReadAllBytes(csv), CType(log(2), Byte()))
    End Sub

    <Fact>
    Public Sub ImportaUmXlsxEMostraOsErrosAoGravar()
        Dim xlsx = Path.Combine(bd.Directorio, "manuais.xlsx")
        Dim livro As New XSSFWorkbook()
        Dim folha = livro.CreateSheet("Manuais")
        ' All cells are written as strings, with prices using a comma; the last row has a subject
        ' but no year.
        Dim linhas = {({"Ano / Disciplina", "Título", "ISBN", "Autores", "Editora", "Preço"}),
                      ({"7.º Ano - História", "História 7", "666", "Ivo", "Lia", "8,50"}),
                      ({"8.º Ano - Francês", "Francês 8", "777", "", "Milo", "7"}),
                      ({"Francês", "Sem ano", "888", "Ivo", "Lia", "7"})}
        For i = 0 To linhas.Length - 1
            Dim r = folha.CreateRow(i)
            For c = 0 To linhas(i).Length - 1
                r.CreateCell(c).SetCellValue(linhas(i)(c))
            Next
        Next
        Using f = File.Create(xlsx)
            livro.Write(f)
        End Using

        Dim erros As String = Nothing
        Dim janela = Importar(xlsx, True, erros)

        ' Preco is concatenated under pt-PT, so 8.5 prints as 8,5. The invalid row keeps a blank
        ' title, year Desconhecido and price 0.
        Assert.Equal({"História 7|7|8,5|False", "Francês 8|8|7|False", "|Desconhecido|0|True"},
                     janela.lst.Select(Function(m) m.Titulo & "|" & m.DescAno & "|" & m.Preco & "|" & m.TemCamposInvalidos))
        Assert.Equal("", janela.lst(1).Autores)
        Assert.Contains("o ano escolar Desconhecido não é válido", erros)

        ' A save that fails shows its errors once the question has gone; the screen stays open.
        bd.X("drop table D_ManualEscolarAnoLetivo")
        Modal(janela, Sub(j)
                          j.AtivarVistos(True)
                          ' Index 0 is the first school.
                          j.chkLstEscolas.SetItemChecked(0, True)
                          Confirmar(Of JErrosProgressBar)(AddressOf j.btGravar.PerformClick, Sub(e) erros = e.txtErros.Text)
                      End Sub)
        Assert.Contains("O Manual 'História 7' não foi gravado", erros)
        ' Guardado shows the save was attempted, Sucesso that it failed, and the screen stays
        ' open.
        Assert.True(janela.Guardado)
        Assert.False(janela.Sucesso)
        Assert.False(janela.IsDisposed)
    End Sub

    <Fact>
    Public Sub ImportaUmXlsComUmaLinhaEmBrancoEOutraMaisLarga()
        Dim xls = Path.Combine(bd.Directorio, "manuais.xls")
        ' The .xls name is not .csv, so it gets the Excel tag too.
        Dim livro As New NPOI.HSSF.UserModel.HSSFWorkbook()
        Dim folha = livro.CreateSheet("Manuais")
        Dim linhas = {({"Ano / Disciplina", "Título", "ISBN", "Autores", "Editora", "Preço"}),
                      ({"7.º Ano - História", "História 7", "666", "Ivo", "Lia", "8,50"}),
                      Nothing,
                      ({"8.º Ano - Francês", "Francês 8", "777", "Eva", "Milo", "7", "nota"})}
        For i = 0 To linhas.Length - 1
            ' Row index 2 is never created, which leaves a blank row between the two books.
            If linhas(i) Is Nothing Then Continue For
            Dim r = folha.CreateRow(i)
            For c = 0 To linhas(i).Length - 1
                r.CreateCell(c).SetCellValue(linhas(i)(c))
            Next
        Next
        Using f = File.Create(xls)
            livro.Write(f)
        End Using

        Dim erros As String = Nothing
        Dim janela = Importar(xls, True, erros)

        ' The blank row yields no item, and the seventh cell is ignored.
        Assert.Equal({"História 7|7|8,5|False", "Francês 8|8|7|False"},
                     janela.lst.Select(Function(m) m.Titulo & "|" & m.DescAno & "|" & m.Preco & "|" & m.TemCamposInvalidos))
        ' No errors window opened, so Importar left the text empty.
        Assert.Equal("", erros)
    End Sub

    <Fact>
    Public Sub CopiaOsManuaisDoAnoAnteriorUmaVez()
        Dim copiar As New JCopiarManuais
        ' Copies years 7 and 8 for ALUNOS into 2025; the label shows the copy goes from 2024/2025
        ' to 2025/2026.
        copiar.PopulateForm(TipoPrograma.ALUNOS, New List(Of Integer) From {7, 8}, Nothing, 2025, 2025, "10.0.0.9", "ana")
        Assert.Equal("Copiar manuais do ano letivo 2024/2025 para o ano letivo 2025/2026", copiar.lblAnoLetivo.Text)
        Dim copiou = False
        AddHandler copiar.GravouDados, Sub() copiou = True

        ' A click on "all curricula" asks first; Sim copies.
        Dim perguntou = False
        ' Clicking all curricula opens a yes/no question; Sim copies, raises GravouDados and
        ' closes the screen.
        Modal(copiar, Sub(c) perguntou = QuandoAbrir(Of MyYesOrNoMessageBox)(Sub(sn) sn.BtSim.PerformClick(), Sub() Clicar(c.rdTodosOsCurriculos)))

        Assert.True(perguntou)
        Assert.True(copiou)
        Assert.True(copiar.IsDisposed)
        ' The 2025 rows copy the 2024 rows 10 and 11, with prices 12.5 and 10; the 2023 price of
        ' 12 is not used.
        Assert.Equal({"1|7|12.5", "2|8|10"}, bd.Q("select FK_ManualEscolar, FK_AnoEscolar, Preco from D_ManualEscolarAnoLetivo where AnoLectivo = 2025 order by FK_ManualEscolar").Rows.Cast(Of DataRow)().
                     Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))))
        Assert.Equal("COPIA DE MANUAIS DE UM ANO LETIVO PARA OUTRO", bd.Q("select Tipo from D_Log").Rows(0)(0))

        ' A second copy, of the 8th year's curriculum only, finds its manual already there, copies
        ' nothing and shows why; the screen stays open.
        Dim outra As New JCopiarManuais
        outra.PopulateForm(TipoPrograma.ALUNOS, New List(Of Integer) From {8}, Nothing, 2025, 2025, "10.0.0.9", "ana")
        Dim erros As String = Nothing
        ' Confirmar answers Sim, then reads the errors window.
        Modal(outra, Sub(c) Confirmar(Of JErrosProgressBar)(Sub() Clicar(c.rdApenasDoCurriculo), Sub(e) erros = e.txtErros.Text))
        Assert.Contains("O Manual 'Português 8' já existe no ano letivo 2025/2026", erros)
        ' Only the 8th year is copied, so the 7th-year manual is not reported.
        Assert.DoesNotContain("Matemática 7", erros)
        Assert.False(outra.IsDisposed)
        ' Still two rows, because nothing was copied.
        Assert.Equal(2, bd.Q("select count(*) from D_ManualEscolarAnoLetivo where AnoLectivo = 2025").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CopiaDoCurriculoSemManuaisAvisaEOBotaoDesmarcadoNaoRecomeca()
        Dim copiar As New JCopiarManuais
        ' No seeded manual is in year 9, so copying this curriculum finds nothing.
        copiar.PopulateForm(TipoPrograma.ALUNOS, New List(Of Integer) From {9}, Nothing, 2025, 2025, "10.0.0.9", "ana")
        Dim aviso As String = Nothing
        Dim perguntou = False

        ' Clicking "all curricula" next unchecks "this curriculum only", which must not warn again;
        ' the question is answered Não, so nothing is copied.
        Modal(copiar, Sub(c)
                          ' Clicking this-curriculum-only with nothing to copy shows the warning.
                          QuandoAbrir(Of MyOwnMessageBox)(Sub(w) aviso = w.LblMessageText.Text, Sub() Clicar(c.rdApenasDoCurriculo))
                          ' A second click on the same option tries again.
                          Assert.True(QuandoAbrir(Of MyOwnMessageBox)(Sub(w) w.Close(), Sub() Clicar(c.rdApenasDoCurriculo)))
                          ' The outer QuandoAbrir would append a second message box's text, and
                          ' the final equality shows that unchecking this option showed none.
                          ' Answering Não leaves the copy undone.
                          QuandoAbrir(Of MyOwnMessageBox)(Sub(w) aviso &= " / " & w.LblMessageText.Text,
                                                          Sub() perguntou = QuandoAbrir(Of MyYesOrNoMessageBox)(Sub(sn) sn.BtNao.PerformClick(), Sub() Clicar(c.rdTodosOsCurriculos)))
                      End Sub)

        Assert.Equal("Não foram encontrados manuais no ano letivo 2024/2025 para o currículo selecionado", aviso)
        Assert.True(perguntou)
        ' The option stays unchecked after the click on all curricula.
        Assert.False(copiar.rdApenasDoCurriculo.Checked)
        ' count(*) comes back as a Long, hence 0L.
        Assert.Equal(0L, bd.Q("select count(*) from D_ManualEscolarAnoLetivo where AnoLectivo = 2025").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CliqueEmProfissionalDesmarcaORegular()
        Dim janela As New JImportarManuais
        janela.PopulateForm(TipoPrograma.SASE, 2024, 2024, "2024/2025", "10.0.0.9", "ana")
        ' Regular is checked after PopulateForm.
        Assert.True(janela.rdRegular.Checked)
        ' Clicar sends mouse-down, then click, to the WinForms control inside.
        Modal(janela, Sub(j) Clicar(j.rdProfissional))
        Assert.True(janela.rdProfissional.Checked)
        Assert.False(janela.rdRegular.Checked)
    End Sub

    <Fact>
    Public Sub ExportarAssinalaAAlteracaoEDevolveAOpcaoEscolhida()
        Dim exportar As New JExportarManual
        exportar.PopulateForm()
        exportar.Show()
        ' The button's template before any change.
        Dim modelo = exportar.btGravar.CustomTemplate
        exportar.cmbAtivos.SelectedValue = 2
        ' Two changes of selection, the last back to 1, leave a single " AlertGravar" appended.
        exportar.cmbAtivos.SelectedValue = 1
        Assert.Equal(modelo & " AlertGravar", exportar.btGravar.CustomTemplate)

        exportar.btGravar.PerformClick()
        Assert.True(exportar.Gravou)
        ' Opcao is the value selected in cmbAtivos.
        Assert.Equal(1, exportar.Opcao)
    End Sub

    <Fact>
    Public Sub ErrosMostramOTituloEImprimemUmPdf()
        Dim janela As New JErrosProgressBar
        janela.PopulateForm("Linha 1 inválida", "Erros Turma A")
        Assert.Equal("Erros Turma A", Achar(Of Gizmox.WebGUI.Forms.Label)(janela, "lbltitulo").Text)
        janela.btImprimir.PerformClick()
        ' Imprimir writes its PDF into the current HTTP response.
        Assert.Equal("application/pdf", Web.HttpContext.Current.Response.ContentType)
    End Sub

    <Fact>
    Public Sub AjudaMostraOGuiaDoProgramaEOsErrosImprimemSeEmPdf()
        Dim ajuda As New JAjudaImportarManuais
        ajuda.PopulateForm(TipoPrograma.SASE)
        ' The guide file depends on the program, and the URL ends in a ?v= query.
        Assert.StartsWith("http://localhost/app/Manuais/ASE_manuais_escolares.pdf?v=", ajuda.HtmlBox1.Url)
        ajuda.PopulateForm(TipoPrograma.ALUNOS)
        Assert.StartsWith("http://localhost/app/Manuais/Importar_Manuais_Escolares_Alunos.pdf?v=", ajuda.HtmlBox1.Url)

        ' The PDF is read as Windows-1252 so the accented characters in its text match. Each line
        ' of the error text becomes its own Tj string, with parentheses escaped by backslashes as
        ' PDF strings require.
        Dim pdf = New StreamReader(ReportingHelper.GeraRelatorioErrosSimples("Linha (1) inválida" & vbNewLine & "Linha 2", "Erros Turma A"), Text.Encoding.GetEncoding(1252)).ReadToEnd()
        Assert.StartsWith("%PDF-1.4", pdf)
        Assert.Contains("(Erros Turma A) Tj", pdf)
        Assert.Contains("(Linha \(1\) inválida) Tj", pdf)
        Assert.Contains("(Linha 2) Tj", pdf)
        Assert.EndsWith("%%EOF", pdf)
    End Sub
End Class
