' Imports a list of school textbooks from a CSV or Excel file the user picks, shows them for
' review, and saves the ticked ones for the ticked schools. A button click stores the requested
' file type in the dialog Tag. FileOk checks the extension and starts an asynchronous task:
' Iniciar parses the file into lst in the background, and PreencheLV then fills the list view and
' the school checklist. Saving passes through a yes/no prompt whose callback ConfirmaImportar
' gathers ticked rows and schools, calls the save service and writes a log. PopulateForm has to
' run first, since it sets the school year, the identity used in logs and the form heights used
' later.
Imports Gizmox.WebGUI.Forms
Imports LorroTix
Imports ManuaisEscolares.Models
Imports System.Data
Imports System.Drawing
Imports System.Collections.Generic
Imports ManuaisEscolares.Services
Imports System.ComponentModel
Imports Excel

Public Class JImportarManuais
    Inherits MilaLia.Core.Web.FormBase

    ''' <summary>
    ''' Classe Servico
    ''' </summary>
    ''' <remarks></remarks>
    Dim sManuais As New ManuaisEscolares.Services.ManuaisGeral

    ''' <summary>
    ''' Manuals parsed from the last import; the list is replaced as a whole at the end of each
    ''' parse, and each entry becomes one list-view row whose Tag points back at it.
    ''' </summary>
    Public lst As New List(Of Manual)
    Public DTTipos As New DataTable

    ''' <summary>
    ''' ConfirmaImportar sets both flags: Guardado and Sucesso are True after a clean save, while
    ''' Guardado is True and Sucesso is False when the service returned errors.
    ''' </summary>
    Public Guardado As Boolean = False
    Public Sucesso As Boolean = False
    ''' <summary>
    ''' Holds the message and stack trace of any exception thrown during the background parse;
    ''' PreencheLV shows it together with ErrosImportar.
    ''' </summary>
    Public _ErroBarraProgresso As String = ""
    ''' <summary>
    ''' Rows read by the current parse; the parsers use it for the structure check, the Excel header
    ''' skip and the row numbers in error messages.
    ''' </summary>
    Private totalLidas As Integer = 0
    Private totalProcessadas As Integer = 0
    ''' <summary>
    ''' Per-row validation messages built by the parsers; each parse resets it before reading.
    ''' </summary>
    Public ErrosImportar As String = ""
    Private DTEscolas As DataTable
    Private DicEscolas As Dictionary(Of Integer, String)

    Private AnoLetivo As Integer
    ''' <summary>
    ''' AlturaOriginal is the designed form height. AlturaAlterada is that height minus the school
    ''' checklist, and it is used while there is nothing to import.
    ''' </summary>
    Private AlturaOriginal As Integer
    Private AlturaAlterada As Integer

    Private dirtyWarning As New WarningOnDirty
    Private AnoLetivoTexto As String = ""
    ''' <summary>
    ''' Built in PopulateForm as IP and user name joined by " » ", then passed to the save service.
    ''' </summary>
    Private NomeUtilizadorParaLOGS As String = ""
    Private AnoEconomico As Integer
    Private Prog As TipoPrograma
    Private Ip As String = ""
    Private Username As String = ""

    ''' <summary>
    ''' Must be called before the form is used. Warnings stay off while the fields are assigned and
    ''' are switched back on only at the end. The form opens shrunk by the checklist height, so a
    ''' 600-pixel form with a 200-pixel checklist opens at 400; PreencheLV restores the full height
    ''' once rows exist.
    ''' </summary>
    Public Sub PopulateForm(ByVal Programa As TipoPrograma, ByVal anoLetivo As Integer, ByVal AnoEconomico As Integer, ByVal AnoLetivoTexto As String,
                            ByVal Ip As String, ByVal Username As String)

        dirtyWarning.SetWarningsToEnableTo(False)
        Me.dirtyWarning.SetOriginalWarningControlTemplate()

        Me.AnoLetivo = anoLetivo

        Me.AnoLetivoTexto = AnoLetivoTexto
        Me.Ip = Ip
        Me.Username = Username
        NomeUtilizadorParaLOGS = Ip & " » " & Username
        Me.AnoEconomico = AnoEconomico
        Prog = Programa

        AlturaOriginal = Me.Height
        AlturaAlterada = AlturaOriginal - chkLstEscolas.Height
        Me.Height = AlturaAlterada
        dirtyWarning.SetWarningsToEnableTo(True)
    End Sub

    ''' <summary>
    ''' Rebuilds DTEscolas from the service dictionary on every call and drops entries with a blank
    ''' name. The column order ID then Valor matters, because GetEscolasSelecionadas reads item 0 as
    ''' the ID.
    ''' </summary>
    Private Sub CreateDataSourceEscolas()
        Me.Cursor = Cursors.WaitCursor
        Dim sEscolas As New Escolas

        DTEscolas = New DataTable
        DTEscolas.Columns.Add("ID", GetType(Integer))
        DTEscolas.Columns.Add("Valor", GetType(String))
        DicEscolas = sEscolas.DaDicIdNomeEscolaAgrupamento(True)
        For Each itm In DicEscolas
            If itm.Value = "" Then
                Continue For
            End If
            DTEscolas.Rows.Add(itm.Key, itm.Value)
        Next

        DTEscolas.AcceptChanges()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs as the completion step of the async import and rebuilds everything: it reloads the
    ''' schools, reports any errors, then clears and refills the list view from lst.
    ''' </summary>
    Private Sub PreencheLV()
        Dim cor As Color
        Dim i As Integer

        FillChkLstEscolas()

        ' Exception text and row-validation messages are shown together in one popup before the
        ' rows are drawn; the valid rows are still listed.
        If _ErroBarraProgresso <> "" Or ErrosImportar <> "" Then
            Utils.OpenPopupErrosProgressBar(_ErroBarraProgresso & ErrosImportar, "")
        End If
        Me.Cursor = Cursors.WaitCursor
        LV_Manuais.Items.Clear()
        i = 1
        cor = Color.DimGray

        For Each m In lst
            ' The background alternates on the current item count: with 0 rows so far it is white,
            ' with 1 it is light grey, and so on. Invalid rows override it with red.
            Dim corFundo As Color = If(LV_Manuais.Items.Count Mod 2 = 0, Color.White, Color.FromArgb(240, 240, 240))
            Dim chkBox As New CheckBox
            chkBox.BorderColor = Color.Transparent
            chkBox.CheckAlign = ContentAlignment.MiddleCenter
            chkBox.Checked = False

            Dim itemll As New ListViewItem
            cor = Color.DimGray

            ' Invalid rows get a disabled, unchecked checkbox, so they cannot be ticked and
            ' VerificarVistos never returns them.
            If m.TemCamposInvalidos = True Then
                corFundo = Color.Red
                chkBox.Checked = False
                chkBox.Enabled = False
                chkBox.BackColor = corFundo
                cor = Color.White
            End If
            ' VerificarVistos and AtivarVistos read the checkbox back from the subitem at
            ' cImp.Index, so this position and that column have to agree.
            itemll.SubItems.Add(chkBox)
            itemll.SubItems.AddRange(New String() {m.Disciplina, m.DescAno, m.ISBN, m.Titulo, m.Editora, m.Autores, m.PrecoStr})

            ' The Tag carries the Manual, so a ticked row can be mapped back to its object when
            ' saving.
            itemll.Tag = m
            itemll.BackColor = corFundo
            itemll.Font = New Font(Font, FontStyle.Regular)
            itemll.ForeColor = cor
            Me.LV_Manuais.Items.Add(itemll)
            itemll.Update()
            i = i + 1
        Next

        ' An empty result hides the selection controls and shrinks the form; when there are rows,
        ' saving is enabled and the full height comes back.
        If lst.Count = 0 Then
            btGravar.Enabled = False

            chkSeleccionar.Visible = False
            chkLstEscolas.Visible = False
            Me.Height = AlturaAlterada
        Else
            btGravar.Enabled = True
            chkSeleccionar.Visible = True
            chkLstEscolas.Visible = True
            Me.Height = AlturaOriginal
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Binds the checklist to a freshly built table, showing the school name and keeping the ID as
    ''' the value.
    ''' </summary>
    Private Sub FillChkLstEscolas()
        CreateDataSourceEscolas()
        Me.chkLstEscolas.DataSource = DTEscolas
        Me.chkLstEscolas.DisplayMember = "Valor"
        Me.chkLstEscolas.ValueMember = "ID"
    End Sub

    Private Sub btGravar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btGravar.Click

        ' Nothing is saved here; ConfirmaImportar is handed to the yes/no prompt and runs from it.
        MyMsg.YN("Deseja Guardar Manuais para o Ano Letivo " & AnoLetivoTexto & "  ?", AddressOf ConfirmaImportar)
        Return
    End Sub

    ''' <summary>
    ''' Walks every row and returns the Manuals whose checkbox is ticked, in display order.
    ''' </summary>
    Public Function VerificarVistos() As List(Of Manual)
        Dim lstViz As New List(Of Manual)
        For Each subLinha As ListViewItem In LV_Manuais.Items
            Dim m As Manual = DirectCast(subLinha.Tag, Manual)
            Dim ctrl As Control = TryCast(subLinha.SubItems(Me.cImp.Index), ListViewItem.ListViewSubControlItem).Control
            Dim chkb As CheckBox = TryCast(ctrl, CheckBox)
            If chkb.Checked = True Then
                lstViz.Add(m)
            Else
            End If
        Next
        Return lstViz
    End Function

    ''' <summary>
    ''' Sets each row's checkbox to activar, except that invalid rows are forced unchecked. Rows
    ''' with no Manual in the Tag are left alone.
    ''' </summary>
    Public Sub AtivarVistos(ByVal activar As Boolean)
        For Each subLinha As ListViewItem In LV_Manuais.Items
            Dim m As Manual = DirectCast(subLinha.Tag, Manual)
            If (m IsNot Nothing) Then
                Dim ctrl As Control = TryCast(subLinha.SubItems(Me.cImp.Index), ListViewItem.ListViewSubControlItem).Control
                Dim chkB As CheckBox = TryCast(ctrl, CheckBox)
                If m.TemCamposInvalidos = True Then
                    chkB.Checked = False
                Else
                    chkB.Checked = activar
                End If
            End If
        Next
        ' Unticking all rows also clears every school tick; ticking all rows leaves the schools as
        ' they are.
        If activar = False Then AtivarTodasChkBoxDaLista(False)
    End Sub

    Public Sub ConfirmaImportar()
        ' Stops with a warning if no row or no school is ticked, before any file is read or
        ' anything is saved.
        Dim lstViz As List(Of Manual) = VerificarVistos()

        If lstViz.Count = 0 Then
            MyMsg.W("Não há nada a importar")
            Return
        End If

        Dim Escolas As List(Of Integer) = GetEscolasSelecionadas()
        If Escolas.Count = 0 Then
            MyMsg.W("Indique no minimo uma escola para os manuais selecionados")
            Return
        End If

        ' The professional radio button sets the prof flag for the save, and Rec is always passed
        ' as False.
        Dim prof As Boolean = Me.rdProfissional.Checked
        'obter os de prof e rec
        Dim Rec As Boolean = False

        Dim reposta As String = ""

        ' The log stores the bytes read from FileName under the name given by OriginalFileName.
        Dim file As String = Me.OpenFileDialog1.FileName
        Dim oFile As String = Me.OpenFileDialog1.File.OriginalFileName
        Dim fileBytes As Byte() = System.IO.File.ReadAllBytes(file)

        ' Inserir na tabela de restores
        Dim newLog As New DadosLog("", "Importacoes de Manuais", oFile, fileBytes)
        ' The service returns a non-empty string when something failed, and that text is shown in
        ' the error popup below.
        reposta = sManuais.SaveManuaisImportados(lstViz, Escolas, prof, Rec, Me.NomeUtilizadorParaLOGS)
        ' The log is written after the save whatever its result, so failed attempts are recorded
        ' too.
        Dim l As New ManuaisLog(Prog, newLog, AnoEconomico, AnoLetivo, Ip, Username)
        l.SaveLog("Registo de Importação/Alteração de Manuais")

        ' On errors the form stays open with the messages shown; only a clean save closes and
        ' disposes it.
        If reposta <> "" Then
            Utils.OpenPopupErrosProgressBar(reposta, "")
            Guardado = True
            Sucesso = False
        Else
            Me.Sucesso = True
            Me.Guardado = True
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Both import buttons share this handler. Each button's Tag holds its file type, which FileOk
    ''' compares with "CSV" and "Excel", and that type is copied to the dialog Tag and shown in the
    ''' title. The counters are reset before the file is picked.
    ''' </summary>
    Private Sub btImportar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btImportar.Click, btImportarExcel.Click
        Dim btn As Button = TryCast(sender, Button)
        If (btn Is Nothing) Then
            'objeto não é um botao e nao faz nada
            Return
        End If
        totalLidas = 0
        totalProcessadas = 0
        OpenFileDialog1.Tag = btn.Tag
        Dim tipoExt As String = CStr(btn.Tag)
        Me.OpenFileDialog1.Title = "Manuais para o Ano Letivo - " & AnoLetivoTexto & " (" & tipoExt & ")"

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Checks the extension against the requested type: "lista.final.xlsx" splits to a last part
    ''' "XLSX", which is accepted for Excel but refused when CSV was requested. A name with no dot
    ''' is refused. Only after these checks does the background parse start, with PreencheLV as the
    ''' completion step.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim file As String = Me.OpenFileDialog1.File.OriginalFileName

        Dim splt() As String = file.Split("."c)
        Dim Tipo As String = CStr(Me.OpenFileDialog1.Tag)
        If splt.Length < 2 Then
            MyMsg.W("São permitidos apenas Ficheiros do tipo " & Tipo)
            Return
        End If

        Dim ext As String = splt(splt.Length - 1).ToUpper
        If ext <> "CSV" And Tipo = "CSV" Then
            MyMsg.W("São permitidos apenas Ficheiros do tipo CSV")
            Return
        End If
        If Tipo = "Excel" Then
            If ext <> "XLS" And ext <> "XLSX" Then
                MyMsg.W("São permitidos apenas Ficheiros do tipo Excel")
                Return
            End If
        End If

        Me.StartAsyncTask(AddressOf Iniciar, AddressOf PreencheLV, 300, "", Nothing)

        Return
    End Sub

    ''' <summary>
    ''' Runs as the async work, and the extension alone picks the parser: CSV goes to the CSV path
    ''' and anything else goes to the Excel path. An exception is kept in _ErroBarraProgresso for
    ''' PreencheLV, and the task is marked finished on failure as well.
    ''' </summary>
    Private Sub Iniciar()
        _ErroBarraProgresso = ""
        Try
            Dim st() As String = Me.OpenFileDialog1.File.OriginalFileName.Split("."c)
            Dim ext As String = st(st.Length - 1).ToUpper
            If ext = "CSV" Then ImportarManuaisCSV() Else ImportarDeExcel()
        Catch ex As Exception
            _ErroBarraProgresso = ex.Message.ToString & vbNewLine & vbNewLine & ex.StackTrace.ToString
        Finally
            SetAsyncTaskAsFinished()
        End Try
    End Sub

#Region "Ler Excel V2"

    ''' <summary>
    ''' Reads the first sheet of an .xls workbook with NPOI into a table of string columns named
    ''' "Col 1", "Col 2" and so on. If the file cannot be opened or the sheet is missing, the result
    ''' is an empty table, not Nothing.
    ''' </summary>
    Function LerExcelV2(ByVal ficheiro As String) As DataTable
        Dim dt As New DataTable
        Dim hssfwb As NPOI.HSSF.UserModel.HSSFWorkbook

        Try
            Using file As IO.FileStream = IO.File.OpenRead(ficheiro)
                hssfwb = New NPOI.HSSF.UserModel.HSSFWorkbook(file)
            End Using

        Catch ex As Exception
            Return New DataTable
        End Try

        Dim sheet As NPOI.SS.UserModel.ISheet = hssfwb.GetSheet(hssfwb.GetSheetName(0))
        If sheet Is Nothing Then Return New DataTable


        ' The columns grow to the widest row read so far, starting with row 0's cells. Blank
        ' rows are skipped, and row 0 itself is also added as a data row.
        For i As Integer = 0 To sheet.LastRowNum

            Dim row As NPOI.SS.UserModel.IRow = sheet.GetRow(i)
            If row Is Nothing Then Continue For
            While dt.Columns.Count < row.Cells.Count
                dt.Columns.Add("Col " & (dt.Columns.Count + 1), GetType(String))
            End While
            dt.Rows.Add(row.Cells.ToArray)
        Next
        dt.AcceptChanges()

        Return dt
    End Function
#End Region

#Region "importacao csv"

    ''' <summary>
    ''' Parses a regular-layout row. Column 0, such as "7.º Ano - Matemática" or "7º Ano -
    ''' Matemática", is split into year and subject, and title, ISBN, authors, publisher and price
    ''' come from columns 1 to 5. The result is False when there are fewer than six columns, or when
    ''' column 0 matches neither separator; in that case year and subject become "Desconhecido".
    ''' </summary>
    Private Function LinhaCSV_ValidaRegular(ByVal Colunas() As String, ByRef Disciplina As String, ByRef Ano As String,
                                   ByRef ISBN As String, ByRef Titulo As String,
                                   ByRef Editora As String, ByRef Autores As String,
                                   ByRef RPreco As Double, ByRef StrPreco As String) As Boolean
        If Colunas.Length < 6 Then
            Return False
        End If

        Dim tt() As String = Colunas(0).Split(New String() {".º Ano - "}, StringSplitOptions.None)
        If tt.Length <> 2 Then
            tt = Colunas(0).Split(New String() {"º Ano - "}, StringSplitOptions.None)
        End If
        If tt.Length <> 2 Then
            Ano = "Desconhecido"
            Disciplina = "Desconhecido"
            Return False
        End If

        ' The year is the first run of digits in the part before the separator, so "10.º Ano -
        ' Física" gives "10".
        Ano = System.Text.RegularExpressions.Regex.Match(tt(0), "\d+").Value

        Disciplina = tt(1).Trim
        ISBN = Colunas(2)
        Titulo = Colunas(1)
        Editora = Colunas(4)
        Autores = Colunas(3)
        ' A price of "12.50 €" becomes "12,50", and StrPreco keeps that text for display. A
        ' non-numeric price becomes 0, but the row still counts as valid here.
        Dim sPreco As String = Colunas(5).Replace("€", "").Trim
        sPreco = sPreco.Replace(".", ",")
        StrPreco = sPreco
        If Not IsNumeric(sPreco) Then
            sPreco = "0"
        End If
        RPreco = CDbl(sPreco)
        Return True
    End Function

    ''' <summary>
    ''' Parses the professional/recurrent layout: subject in column 0, ISBN in 2, title in 3,
    ''' publisher in 4, authors in 5 and price in 6. It needs seven columns. Column 1 is not read
    ''' and Ano is not set, so the caller's year lookup uses whatever AnoStr already held. Unlike
    ''' the regular parser, a non-numeric price makes the row invalid.
    ''' </summary>
    Private Function LinhaCSV_ValidaProfissionalRecorrente(ByVal Colunas() As String, ByRef Disciplina As String, ByRef Ano As String,
                                   ByRef ISBN As String, ByRef Titulo As String,
                                   ByRef Editora As String, ByRef Autores As String,
                                   ByRef RPreco As Double, ByRef StrPreco As String) As Boolean

        If Colunas.Length < 7 Then
            Return False
        End If

        Disciplina = Colunas(0).Trim
        ISBN = Colunas(2)
        Titulo = Colunas(3)
        Editora = Colunas(4)
        Autores = Colunas(5)
        Dim sPreco As String = Colunas(6).Replace("€", "").Trim
        sPreco = sPreco.Replace(".", ",")
        StrPreco = sPreco
        If Not IsNumeric(sPreco) Then
            Return False
        End If
        RPreco = CDbl(sPreco)
        Return True
    End Function

    ''' <summary>
    ''' Copies one manual into three, one per year: it=0 gives year ID 14 with DescAno "10", it=1
    ''' gives 15 and "11", and it=2 gives 16 and "12". Each copy is marked available and valid and
    ''' carries the Prof and Rec flags passed in.
    ''' </summary>
    Function CriarLinhasPorAnoProfissionalRecorrente(ByVal Manual As Manual, ByVal Prof As Boolean, ByVal Rec As Boolean) As List(Of Models.Manual)

        Dim manuals As New List(Of Models.Manual)

        Dim it As Integer = 0
        While it < 3
            Dim anoId As Integer = 14 + it
            Dim anoDesc As Integer = 10 + it

            Dim m As New Models.Manual(0, Manual.Titulo, Manual.Editora, Manual.ISBN, Manual.Autores, "", Manual.PrecoReferencia, Manual.Disciplina, anoId, Manual.IDEscola, Manual.AnoLetivo,
                       0, True, 0, Prof, Rec, anoId, Manual.Preco, True)
            m.DescAno = anoDesc.ToString
            m.PrecoStr = Manual.PrecoStr
            m.Disponivel = True
            m.TemCamposInvalidos = False
            manuals.Add(m)
            it += 1
        End While

        Return manuals
    End Function

    ''' <summary>
    ''' Reads the file as ";"-delimited fields, with quotes allowed, in the system default encoding.
    ''' Each line becomes either a valid Manual, possibly expanded to three, or a red invalid one
    ''' with messages. A malformed line adds a message and is skipped. lst is replaced only at the
    ''' end, so PreencheLV sees the complete result.
    ''' </summary>
    Public Sub ImportarManuaisCSV()

        Dim S As New AnosEscolares()
        Dim file As String = Me.OpenFileDialog1.FileName
        Dim Delimiter As String = ";"
        Dim DicAnosEscolares As Dictionary(Of String, Integer) = S.DaDicionarioAnosEscolaresIds
        Dim f As Microsoft.VisualBasic.FileIO.TextFieldParser = New FileIO.TextFieldParser(file, System.Text.Encoding.Default)
        f.TextFieldType = FileIO.FieldType.Delimited
        f.Delimiters = New String() {Delimiter}
        f.HasFieldsEnclosedInQuotes = True
        totalLidas = 0
        totalProcessadas = 0
        Dim IdEscola As Integer = 0
        ' ensinoRegular is True when rdRegular is checked, and that is the branch that uses the
        ' regular layout parser.
        Dim ensinoRegular As Boolean = Me.rdRegular.Checked
        Dim rLst As New List(Of Manual)
        ErrosImportar = ""
        While Not f.EndOfData
            Try
                Dim AnoStr As String = ""
                Dim IsbnStr As String = ""
                Dim Titulo As String = ""
                Dim Editora As String = ""
                Dim Autor As String = ""
                Dim Disciplina As String = ""
                Dim IdAno As Integer = 0
                Dim rPrecoManual As Double = 0
                Dim strPrecoManual As String = ""
                Dim LinhaDados As String() = f.ReadFields()
                ' The heading line is skipped with Continue While before totalLidas is
                ' incremented, so it is not counted.
                If LinhaDados(0) = "Ano / Disciplina" Then Continue While
                Dim linhaValida As Boolean = False
                If ensinoRegular = True Then
                    linhaValida = LinhaCSV_ValidaRegular(LinhaDados, Disciplina,
                                        AnoStr, IsbnStr, Titulo, Editora, Autor, rPrecoManual, strPrecoManual)
                Else
                    linhaValida = LinhaCSV_ValidaProfissionalRecorrente(LinhaDados, Disciplina,
                                       AnoStr, IsbnStr, Titulo, Editora, Autor, rPrecoManual, strPrecoManual)
                End If

                ' totalLidas is incremented after each line, so this fires when the second counted
                ' line is invalid: every row gathered so far is dropped and reading stops with a
                ' single structure message.
                If linhaValida = False And totalLidas = 1 Then
                    ErrosImportar = "A Estrutura do Ficheiro Não é Válida para a Importação."
                    rLst.Clear()
                    Exit While
                End If

                IdAno = 0
                ' TryGetValue leaves IdAno at 0 for a year text it does not know; a valid regular
                ' row with year 0 then takes the expansion branch.
                DicAnosEscolares.TryGetValue(AnoStr, IdAno)
                If linhaValida = True Then
                    Dim linha As New Manual(0, Titulo, Editora, IsbnStr, Autor, "", rPrecoManual, Disciplina, IdAno, IdEscola, AnoLetivo, 0, True, 0, False, False, IdAno, rPrecoManual, True)
                    linha.DescAno = AnoStr
                    linha.PrecoStr = If(strPrecoManual <> "", strPrecoManual, CDbl(0).ToString("0.00"))
                    linha.Disponivel = True
                    linha.TemCamposInvalidos = False
                    totalProcessadas += 1
                    ' A row is added as-is only in the regular branch with a known year.
                    ' Otherwise it is expanded into three year rows, including in the regular
                    ' branch when the year is unknown.
                    If ensinoRegular = True And IdAno > 0 Then rLst.Add(linha) Else rLst.AddRange(CriarLinhasPorAnoProfissionalRecorrente(linha, rdProfissional.Checked, False))
                Else
                    ' Invalid rows keep a price of 0 and a year ID of 0 in the main fields but
                    ' still go into the list, so the user sees them in red.
                    Dim linha As New Manual(0, Titulo, Editora, IsbnStr, Autor, "", 0, Disciplina, 0,
                                             IdEscola, AnoLetivo, 0, True, 0, False, False, IdAno, rPrecoManual, True)
                    linha.DescAno = AnoStr
                    linha.PrecoStr = strPrecoManual
                    linha.TemCamposInvalidos = True
                    rLst.Add(linha)
                    ' In this branch linhaValida is False, so the price message is always added;
                    ' the year message is added as well when the lookup failed.
                    If Not linhaValida Then
                        ErrosImportar &= "O Manual '" & Titulo & "', tem preço " & strPrecoManual & " inválido" & vbNewLine
                    End If
                    If IdAno = 0 Then
                        ErrosImportar &= "O Manual '" & Titulo & "', o ano escolar " & AnoStr & " não é válido" & vbNewLine
                    End If
                End If
            Catch ex As FileIO.MalformedLineException
                ' The parser's own line number is reported, and the loop continues with the next
                ' line.
                ErrosImportar &= "A linha " & ex.LineNumber & " não é válida: " & ex.Message & vbNewLine
            End Try
            totalLidas += 1
        End While

        lst = rLst
    End Sub

#End Region

    ''' <summary>
    ''' Ticking the select-all box ticks every valid row; unticking it clears the rows and the
    ''' schools.
    ''' </summary>
    Private Sub chkSeleccionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeleccionar.Click
        AtivarVistos(Me.chkSeleccionar.Checked)
    End Sub

    Private Sub chkLstEscolas_ItemCheck(ByVal objSender As System.Object, ByVal objArgs As Gizmox.WebGUI.Forms.ItemCheckEventArgs) Handles chkLstEscolas.ItemCheck

    End Sub

    Private Sub AtivarTodasChkBoxDaLista(ByVal Estado As Boolean)
        For i As Integer = 0 To chkLstEscolas.Items.Count - 1
            chkLstEscolas.SetItemChecked(i, Estado)
        Next
    End Sub

    Private Sub LV_Manuais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LV_Manuais.Click

    End Sub

    ''' <summary>
    ''' Returns the IDs of the ticked schools, read from column 0 of each bound row; the list is
    ''' empty when no school is ticked.
    ''' </summary>
    Private Function GetEscolasSelecionadas() As List(Of Integer)
        Dim sEscolas As Gizmox.WebGUI.Forms.CheckedListBox.CheckedItemCollection = Me.chkLstEscolas.CheckedItems
        Dim LstIdEscolas As New List(Of Integer)
        Dim IdEscola As Integer
        For Each saida As DataRowView In sEscolas
            IdEscola = CInt(saida.Row.ItemArray(0))
            LstIdEscolas.Add(IdEscola)
        Next
        Return LstIdEscolas
    End Function

    ''' <summary>
    ''' Picks the manuals whose DescAno is "10", "11" or "12", which are the descriptions the year
    ''' expansion writes.
    ''' </summary>
    Private Function ListaComAnosProfRecorrente() As List(Of Manual)
        Return lst.FindAll(Function(x) x.DescAno = "10" Or x.DescAno = "11" Or x.DescAno = "12")
    End Function

    ''' <summary>
    ''' "XLS" goes to LerExcelV2. "XLSX" goes to the ExcelDataReader Open XML reader, which uses the
    ''' first row as column names, so a heading there is not read as data. Any other extension uses
    ''' the binary reader. A read failure returns Nothing, and the file stream is closed in every
    ''' case.
    ''' </summary>
    Private Function LerExcel(ByVal filePath As String, ByVal Ext As String) As System.Data.DataTable
        If Ext = "XLS" Then Return LerExcelV2(filePath)
        Dim stream As System.IO.FileStream = System.IO.File.Open(filePath, IO.FileMode.Open, IO.FileAccess.Read)
        Dim excelReader As Excel.IExcelDataReader
        If Ext.ToUpper = "XLSX" Then
            excelReader = Excel.ExcelReaderFactory.CreateOpenXmlReader(stream)
        Else
            excelReader = Excel.ExcelReaderFactory.CreateBinaryReader(stream)
        End If
        Dim dataTable As System.Data.DataTable
        Dim dataSet As System.Data.DataSet
        Try
            excelReader.IsFirstRowAsColumnNames = True
            dataSet = excelReader.AsDataSet

            excelReader.Close()
            dataTable = dataSet.Tables(0)
        Catch ex As Exception
            excelReader.Close()
            dataTable = Nothing
        Finally
            stream.Close()
        End Try

        Return dataTable
    End Function

    ''' <summary>
    ''' Applies the same row rules as the CSV import to table rows. A name without an extension, or
    ''' a workbook that cannot be read, returns early and leaves lst as it was.
    ''' </summary>
    Public Sub ImportarDeExcel()
        Dim S As New AnosEscolares()

        Dim file As String = Me.OpenFileDialog1.FileName
        Dim oFile As String = Me.OpenFileDialog1.File.OriginalFileName
        Dim splt() As String = oFile.Split("."c)
        If splt.Length < 2 Then
            Return
        End If

        Dim ext As String = splt(splt.Length - 1).ToUpper


        Dim d As DataTable = LerExcel(file, ext)

        If d Is Nothing Then
            Return
        End If
        Dim DicAnosEscolares As Dictionary(Of String, Integer) = S.DaDicionarioAnosEscolaresIds

        ' One buffer with a slot per column is reused for every row; each pass overwrites every
        ' slot, and DBNull becomes "".
        Dim buffer(d.Columns.Count - 1) As String

        totalLidas = 0
        totalProcessadas = 0
        Dim IdEscola As Integer = 0
        Dim ensinoRegular As Boolean = Me.rdRegular.Checked
        Dim rLst As New List(Of Manual)

        ErrosImportar = ""

        For Each row As DataRow In d.Rows
            Try
                ' With ensinoRegular False, the first three rows are skipped as heading rows.
                If totalLidas < 3 And ensinoRegular = False Then
                    totalLidas += 1
                    Continue For
                End If
                Dim AnoStr As String = ""
                Dim IsbnStr As String = ""
                Dim Titulo As String = ""
                Dim Editora As String = ""
                Dim Autor As String = ""
                Dim Disciplina As String = ""
                Dim sPrecoManual As String = ""
                Dim rPrecoManual As Double = 0
                Dim IdAno As Integer = 0

                For i As Integer = 0 To row.ItemArray.Length - 1
                    If row(i) Is DBNull.Value Then
                        buffer(i) = ""
                    Else
                        buffer(i) = CStr(row(i))
                    End If
                Next
                ' Heading rows are skipped here without incrementing totalLidas, just as in the
                ' CSV import.
                If buffer(0) = "Ano / Disciplina" Then
                    Continue For
                End If
                Dim linhaValida As Boolean = False
                If ensinoRegular = True Then
                    linhaValida = LinhaCSV_ValidaRegular(buffer, Disciplina,
                                                   AnoStr, IsbnStr, Titulo, Editora, Autor, rPrecoManual, sPrecoManual)
                Else
                    linhaValida = LinhaCSV_ValidaProfissionalRecorrente(buffer, Disciplina,
                                                  AnoStr, IsbnStr, Titulo, Editora, Autor, rPrecoManual, sPrecoManual)
                End If
                ' This structure check looks at the first collected entry: if that entry was
                ' invalid, the next row read drops everything and stops with one message.
                If rLst.Count > 0 Then
                    If rLst.FirstOrDefault.TemCamposInvalidos = True Then
                        ErrosImportar = "A Estrutura do Ficheiro Não é Válida para a Importação."
                        rLst.Clear()
                        Exit For
                    End If
                End If

                IdAno = 0
                DicAnosEscolares.TryGetValue(AnoStr, IdAno)
                If linhaValida = True Then
                    Dim linha As New Manual(0, Titulo, Editora, IsbnStr, Autor, "", rPrecoManual, Disciplina, IdAno, IdEscola, AnoLetivo, 0, True, 0, False, False, IdAno, rPrecoManual, True)
                    linha.DescAno = AnoStr
                    linha.PrecoStr = If(sPrecoManual <> "", sPrecoManual, CDbl(0).ToString("0.00"))
                    linha.Disponivel = True
                    linha.TemCamposInvalidos = False
                    totalProcessadas += 1
                    ' As in the CSV import, a regular row with a known year stays a single row,
                    ' and every other valid row is expanded into three year rows.
                    If ensinoRegular = True And IdAno > 0 Then rLst.Add(linha) Else rLst.AddRange(CriarLinhasPorAnoProfissionalRecorrente(linha, rdProfissional.Checked, False))
                Else

                    Dim linha As New Manual(0, Titulo, Editora, IsbnStr, Autor, "", 0, Disciplina, 0, IdEscola,
                                            AnoLetivo, 0, True, 0, False, False, IdAno, rPrecoManual, True)
                    linha.DescAno = AnoStr
                    linha.PrecoStr = sPrecoManual
                    linha.TemCamposInvalidos = True
                    rLst.Add(linha)
                    If Not linhaValida Then
                        ErrosImportar &= "O Manual '" & Titulo & "', tem preço " & sPrecoManual & " inválido" & vbNewLine
                    End If
                    If IdAno = 0 Then
                        ErrosImportar &= "O Manual '" & Titulo & "', o ano escolar " & AnoStr & " não é válido" & vbNewLine
                    End If
                End If
            Catch ex As Exception
                ' Any exception on a row is recorded with row number totalLidas + 1, and the loop
                ' continues.
                ErrosImportar &= "Erro ao ler a linha " & (totalLidas + 1) & ": " & ex.Message & vbNewLine
            End Try
            totalLidas += 1
        Next
        lst = rLst


    End Sub

    ''' <summary>
    ''' Opens the help dialog for the current program type.
    ''' </summary>
    Private Sub btAjuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAjuda.Click

        Dim Aj As New JAjudaImportarManuais

        Aj.PopulateForm(Prog)
        Aj.ShowDialog()
    End Sub

    ''' <summary>
    ''' Connects the dirty warning to the save button and to changes in the list view and the school
    ''' checklist.
    ''' </summary>
    Private Sub JManuaisImportarV2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        dirtyWarning.SetWarningControl(btGravar)
        dirtyWarning.SetControlsToHandlerWhenDirty(Me.LV_Manuais, Me.chkLstEscolas)


    End Sub
End Class
