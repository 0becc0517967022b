Imports System.Globalization
Imports System.Reflection
Imports Gizmox.WebGUI.Hosting
Imports SWF = System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test's school: one SQL Server stand-in database in a new directory, which every BdItem and
''' every SubSonic provider points at, with the textbook tables and a few rows; and a request.
''' </summary>
Public Class Escola
    Public ReadOnly Directorio As String

    Private Shared ReadOnly Providers As String() = {"Basico", "Ident", "Efa", "FModulares", "Imagens", "Misi", "Pessoal", "Profissional", "Recorrente", "Sase"}

    Public Sub New()
        ' The screens parse prices and dates as the school's computers do.
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("pt-PT")
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.DefaultThreadCurrentCulture
        Directorio = Path.Combine(Path.GetTempPath(), "manuais-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Directorio)
        Dim ligacao = "Data Source=standin:" & Directorio & ";Initial Catalog=Escola"
        For Each item As BdItem In [Enum].GetValues(GetType(BdItem))
            SQL.SetConnectionString(item, ligacao)
        Next
        For Each p In Providers
            SubSonic.DataService.GetInstance(p).SetDefaultConnectionString(ligacao)
        Next
        X("create table D_Escola (PK_Escola integer primary key, Nome text, CodigoEscola text, Nif text, FK_Dre int, UsaSemestres bit, AnoInicialSemestres int)",
          "create table D_NomeAnoEscolar (PK_NomeAnoEscolar integer primary key, Designacao text)",
          "create table D_ManualEscolar (PK_ManualEscolar integer primary key, Titulo text, Editora text, Isbn text, Autores text, Codigo text, PrecoReferencia real, Disciplina text, FK_AnoEscolarRefer int, EstaDisponivel bit, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
          "create table D_ManualEscolarAnoLetivo (PK_ManualEscolarAnoLetivo integer primary key, FK_ManualEscolar int, FK_EscolaAgrupamento int, AnoLectivo int, UnidadesIniciais int, Profissional bit, Recorrente bit, FK_AnoEscolar int, Preco real, Ativo bit, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
          "create table S_Candidatura (PK_Candidatura integer primary key, FK_Aluno int, FK_Turma int, FK_Ano int, AnoLectivo int, MatriculaInovarAlunos int, MatriculaInovarProfissional int, EmprestimoLivros bit, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
          "create table S_ManualEscolarAluno (PK_ManualEscolarAluno integer primary key, FK_ManualEscolarAnoLetivo int, Data datetime, Turma text, FK_Estado int, Valor real, Subsidio bit, Devolucao datetime, NRegisto int, FK_Candidatura int, Bolsa bit, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
          "create table S_RegistoManualEntradaSaida (PK_RegistoManualEntradaSaida integer primary key, FK_ManualEscolarAnoLetivo int, DataMovimento datetime, TipoMovimento text, Quantidade real, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
          "create table S_DistribuicaoManuaisPorEscaloes (PK_DistribuicaoManuaisPorEscaloes integer primary key, FK_Manual int, AnoLectivo int, EscalaoA bit, EscalaoB bit, EscalaoPOPHA bit, EscalaoPOPHB bit)",
          "create table S_Log (PK_Log integer primary key, DescricaoLog text, FK_TabelaRegisto int, ValorInicial text, Alteracoes text, AnoEconomcio int, AnoLetivo text, NomeFicheiro text, Ficheiro blob, CreatedBy text, CreatedOn datetime)",
          "create table D_Log (PK_Log integer primary key, IP text, Tipo text, Descricao text, Ficheiro blob, NomeFicheiro text, CreatedOn datetime, CreatedBy text)",
          "create table I_IdentAluno (PK_IdentAluno integer primary key, Nome text, NumeroProcesso int)",
          "insert into D_Escola (PK_Escola, Nome) values (1, 'Escola Básica da Lia'), (2, 'Escola Secundária do Milo')",
          "insert into D_NomeAnoEscolar values (7, '7'), (8, '8'), (14, '10'), (15, '11'), (16, '12')",
          "insert into D_ManualEscolar (PK_ManualEscolar, Titulo, Editora, Isbn, Autores, Codigo, PrecoReferencia, Disciplina, FK_AnoEscolarRefer, EstaDisponivel) values " &
          "(1, 'Matemática 7', 'Lia', '111', 'Ana', 'M7', 12.5, 'Matemática', 7, 1), (2, 'Português 8', 'Milo', '222', 'Rui', 'P8', 10, 'Português', 8, 1)",
          "insert into D_ManualEscolarAnoLetivo (PK_ManualEscolarAnoLetivo, FK_ManualEscolar, FK_EscolaAgrupamento, AnoLectivo, UnidadesIniciais, Profissional, Recorrente, FK_AnoEscolar, Preco, Ativo) values " &
          "(10, 1, 1, 2024, 5, 0, 0, 7, 12.5, 1), (11, 2, 1, 2024, 3, 0, 0, 8, 10, 1), (12, 1, 1, 2023, 5, 0, 0, 7, 12, 1)")
        WebHost.BeginRequest("http://localhost/app/Manuais.wgx", "http://localhost/app/Inicio.aspx?x=1")
    End Sub

    Public Sub X(ParamArray statements As String())
        For Each s In statements
            SQL.X(BdItem.Ident, s)
        Next
    End Sub

    Public Function Q(sqlText As String) As DataTable
        Return SQL.Q(BdItem.Ident, sqlText)
    End Function

    ''' <summary>The window info the program hands the screens: SASE, school year 2024.</summary>
    Public Shared Function Janela(Optional prog As ManuaisEscolares.Services.TipoPrograma = ManuaisEscolares.Services.TipoPrograma.SASE) As ManuaisEscolares.Models.DadosInformativosJanela
        Return New ManuaisEscolares.Models.DadosInformativosJanela(prog, "10.0.0.9", "ana", True, 2024, False, "2024/2025", 2024)
    End Function
End Class

''' <summary>What a person does on a window: key presses, clicks and double-clicks reach the WinForms control inside.</summary>
Public Module Pessoa

    Public Sub Disparar(controlo As Gizmox.WebGUI.Forms.Control, metodo As String, args As EventArgs)
        Dim nativo = CType(GetType(Gizmox.WebGUI.Forms.Control).GetProperty("Native", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(controlo), SWF.Control)
        nativo.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(nativo, {args})
    End Sub

    ''' <summary>A mouse click as it reaches the WinForms control inside: the button goes down, then clicks.</summary>
    Public Sub Clicar(controlo As Gizmox.WebGUI.Forms.Control)
        Disparar(controlo, "OnMouseDown", New SWF.MouseEventArgs(SWF.MouseButtons.Left, 1, 5, 5, 0))
        Disparar(controlo, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs acao on the first window of type T that opens while corpo runs (a modal dialog), then
    ''' closes that window if acao left it open.
    ''' </summary>
    Public Function QuandoAbrir(Of T As Gizmox.WebGUI.Forms.Form)(acao As Action(Of T), corpo As Action) As Boolean
        Dim feito = False
        Dim timer As New SWF.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim janela = SWF.Application.OpenForms.Cast(Of SWF.Form)().SelectMany(Function(f) f.Controls.OfType(Of T)()).FirstOrDefault()
                                   If janela Is Nothing OrElse feito Then Return
                                   feito = True
                                   timer.Stop()
                                   acao(janela)
                                   If Not janela.IsDisposed Then janela.Close()
                               End Sub
        timer.Start()
        Try
            corpo()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return feito
    End Function

    ''' <summary>Shows the screen modally, as the web app's menu opens it, and runs acao on it.</summary>
    Public Sub Modal(Of T As Gizmox.WebGUI.Forms.Form)(janela As T, acao As Action(Of T))
        QuandoAbrir(Of T)(acao, Sub() janela.ShowDialog())
    End Sub

    ''' <summary>Runs pergunta, answers Sim to the question it asks, then runs acao on the window of type T opened after it.</summary>
    Public Function Confirmar(Of T As Gizmox.WebGUI.Forms.Form)(pergunta As Action, acao As Action(Of T)) As Boolean
        Return QuandoAbrir(Of T)(acao, Sub() QuandoAbrir(Of ManuaisEscolares.MyYesOrNoMessageBox)(Sub(sn) sn.BtSim.PerformClick(), pergunta))
    End Function

    ''' <summary>The window's control of that name, at any depth.</summary>
    Public Function Achar(Of T As Gizmox.WebGUI.Forms.Control)(raiz As Gizmox.WebGUI.Forms.Control, nome As String) As T
        For Each c As Gizmox.WebGUI.Forms.Control In raiz.Controls
            If c.Name = nome AndAlso TypeOf c Is T Then Return CType(c, T)
            Dim dentro = Achar(Of T)(c, nome)
            If dentro IsNot Nothing Then Return dentro
        Next
        Return Nothing
    End Function

    ''' <summary>Lets the window's timers run until condicao holds (or 10 seconds pass).</summary>
    Public Sub Esperar(condicao As Func(Of Boolean))
        Dim fim = DateTime.Now.AddSeconds(10)
        While Not condicao() AndAlso DateTime.Now < fim
            SWF.Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub
End Module
