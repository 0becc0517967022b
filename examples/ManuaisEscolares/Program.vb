Imports Gizmox.WebGUI.Hosting
Imports ManuaisEscolares
Imports ManuaisEscolares.Services
Imports MilaLia.Core
Imports MilaLia.Core.Shared

''' <summary>
''' Does the web app's part for the textbook screens: makes the school's databases on the SQL Server
''' stand-in (two schools, grades, two textbooks of 2024), then, on a page of the web app, opens
''' JListarManuais for school year 2024 and, once it is closed, JImportarManuais. Arguments: the data
''' directory (default a new temporary one) and the seconds each window stays (default until it is
''' closed).
''' </summary>
Module Program

    ''' <summary>
    ''' Order matters here: the connections and the database are set up before the first form is
    ''' created, and the import window opens only after the list window is closed.
    ''' </summary>
    Sub Main(ByVal args As String())
        ' Without an argument each run gets its own new directory; the "N" format gives the GUID
        ' as 32 hex digits with no hyphens.
        Dim dir = If(args.Length > 0, args(0), Path.Combine(Path.GetTempPath(), "manuais-" & Guid.NewGuid().ToString("N")))
        Dim cnn = "Data Source=standin:" & dir & ";Initial Catalog=Escola"
        Dim ficheiro = SqlServerStandIn.StandIn.FileOf(dir, "Escola")
        ' Removing an earlier database file lets a rerun with the same directory start empty, so
        ' the create table statements below don't meet existing tables.
        If File.Exists(ficheiro) Then File.Delete(ficheiro)
        ' Every BdItem gets the same connection string, so whichever database a screen asks for,
        ' it reaches this one.
        For Each item As BdItem In [Enum].GetValues(GetType(BdItem))
            SQL.SetConnectionString(item, cnn)
        Next
        ' The named SubSonic providers are pointed at the same database as the SQL helper.
        For Each p In {"Basico", "Ident", "Profissional", "Sase"}
            SubSonic.DataService.GetInstance(p).SetDefaultConnectionString(cnn)
        Next
        ' Tables come before their inserts. In D_NomeAnoEscolar a key is not its designation: key
        ' 14 is year '10'. Row 10 of D_ManualEscolarAnoLetivo ties textbook 1 to school 1, school
        ' year 2024 and year key 7, which is '7'.
        For Each s In {"create table D_Escola (PK_Escola integer primary key, Nome varchar(100))",
                       "create table D_NomeAnoEscolar (PK_NomeAnoEscolar integer primary key, Designacao varchar(20))",
                       "create table D_ManualEscolar (PK_ManualEscolar integer primary key, Titulo varchar(200), Editora varchar(100), Isbn varchar(20), Autores varchar(200), Codigo varchar(20), PrecoReferencia float, Disciplina varchar(100), FK_AnoEscolarRefer int, EstaDisponivel bit, CreatedBy varchar(50), CreatedOn datetime, ModifiedBy varchar(50), ModifiedOn datetime)",
                       "create table D_ManualEscolarAnoLetivo (PK_ManualEscolarAnoLetivo integer primary key, FK_ManualEscolar int, FK_EscolaAgrupamento int, AnoLectivo int, UnidadesIniciais int, Profissional bit, Recorrente bit, FK_AnoEscolar int, Preco float, Ativo bit, CreatedBy varchar(50), CreatedOn datetime, ModifiedBy varchar(50), ModifiedOn datetime)",
                       "create table S_Log (PK_Log integer primary key, DescricaoLog varchar(200), FK_TabelaRegisto int, ValorInicial text, Alteracoes text, AnoEconomcio int, AnoLetivo varchar(10), NomeFicheiro varchar(200), Ficheiro image, CreatedBy varchar(50), CreatedOn datetime)",
                       "insert into D_Escola values (1, 'Escola Básica da Lia'), (2, 'Escola Secundária do Milo')",
                       "insert into D_NomeAnoEscolar values (7, '7'), (8, '8'), (14, '10'), (15, '11'), (16, '12')",
                       "insert into D_ManualEscolar (PK_ManualEscolar, Titulo, Editora, Isbn, Autores, Codigo, PrecoReferencia, Disciplina, FK_AnoEscolarRefer, EstaDisponivel) values (1, 'Matemática 7', 'Lia', '111', 'Ana', 'M7', 12.5, 'Matemática', 7, 1), (2, 'Português 8', 'Milo', '222', 'Rui', 'P8', 10, 'Português', 8, 1)",
                       "insert into D_ManualEscolarAnoLetivo (PK_ManualEscolarAnoLetivo, FK_ManualEscolar, FK_EscolaAgrupamento, AnoLectivo, UnidadesIniciais, Profissional, Recorrente, FK_AnoEscolar, Preco, Ativo) values (10, 1, 1, 2024, 5, 0, 0, 7, 12.5, 1), (11, 2, 1, 2024, 3, 0, 0, 8, 10, 1)"}
            ' All statements go through BdItem.Ident, which now reaches the same database as every
            ' other item.
            SQL.X(BdItem.Ident, s)
        Next

        ' The request is opened before the forms are created.
        WebHost.BeginRequest("http://localhost/app/JListarManuais.wgx", "http://localhost/app/Inicio.aspx")
        Dim lista As New JListarManuais
        lista.PopulateForm(New Models.DadosInformativosJanela(TipoPrograma.SASE, "127.0.0.1", "ana", True, 2024, False, "2024/2025", 2024), Nothing)
        ' Mostrar returns only when the window closes, so the import window waits for the list
        ' window.
        Mostrar(lista, args)

        Dim importar As New JImportarManuais
        importar.PopulateForm(TipoPrograma.SASE, 2024, 2024, "2024/2025", "127.0.0.1", "ana")
        Mostrar(importar, args)
    End Sub

    ''' <summary>
    ''' With a seconds argument, a timer closes the window; otherwise ShowDialog waits for the user
    ''' to close it.
    ''' </summary>
    Private Sub Mostrar(ByVal janela As Gizmox.WebGUI.Forms.Form, ByVal args As String())
        If args.Length > 1 Then
            ' The interval is in milliseconds: "5" gives 5000. A non-numeric argument throws.
            Dim timer As New System.Windows.Forms.Timer With {.Interval = CInt(args(1)) * 1000}
            AddHandler timer.Tick, Sub()
                                       ' Stopping the timer first means it closes the window once.
                                       timer.Stop()
                                       janela.Close()
                                   End Sub
            ' The timer starts before ShowDialog, which blocks until the window closes.
            timer.Start()
        End If
        janela.ShowDialog()
    End Sub

End Module
