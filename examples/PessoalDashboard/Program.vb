Imports Gizmox.WebGUI.Hosting
Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports PessoalDashboard

''' <summary>
''' Does the program's part for the staff-expense dashboard: makes a staff database on the SQL
''' Server stand-in (two schools, teachers and two non-teaching groups, salaries paid every month
''' of last year and of this year up to this month), then, on a page of the web app, opens
''' JShowDash for this month with the user's preferences and prints the charts it stored for its
''' chart pages. Arguments: the data directory (default a new temporary one) and the seconds the
''' window stays (default until it is closed).
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim dir = If(args.Length > 0, args(0), Path.Combine(Path.GetTempPath(), "pessoal-dashboard-" & Guid.NewGuid().ToString("N")))
        Dim cnn = "Data Source=standin:" & dir & ";Initial Catalog=Pessoal"
        CriarBaseDeDados(cnn, StandInFile(dir))

        WebHost.BeginRequest("http://localhost/JShowDash.wgx")
        Dim dash As New JShowDash("ana", New Preferencias, New ParametrosLigacaoBD(cnn), Date.Now.Year, Date.Now.Month)
        AddHandler dash.Miminized, Sub() dash.Window.WindowState = System.Windows.Forms.FormWindowState.Minimized
        dash.Populate()
        For Each g In SessionH.GrafSession.Values
            Console.WriteLine(g.Titutlo & ": " & String.Join(", ", g.DataSource.Select(Function(s) s.SerieName & " " & String.Join(" ", s.DicValues.Values))))
        Next
        If args.Length > 1 Then
            Dim timer As New System.Windows.Forms.Timer With {.Interval = CInt(args(1)) * 1000}
            AddHandler timer.Tick, Sub() dash.Close()
            timer.Start()
        End If
        dash.ShowDialog()
    End Sub

    Private Function StandInFile(ByVal dir As String) As String
        Return SqlServerStandIn.StandIn.FileOf(dir, "Pessoal")
    End Function

    Private Sub CriarBaseDeDados(ByVal cnn As String, ByVal ficheiro As String)
        If File.Exists(ficheiro) Then File.Delete(ficheiro)
        SQL.SetConnectionString(BdItem.Pessoal, cnn)
        For Each s In {"create table Escola (PK_Escola int, Nome varchar(100))",
                       "create table Grupo (PK_Grupo int, Designacao varchar(100), Docente bit)",
                       "create table Funcionario (PK_Funcionario int, FK_Grupo int, FK_Escola int, Situacao varchar(20), Ativo bit)",
                       "create table Rubrica (PK_Rubrica int, Ordem int, Designacao varchar(100))",
                       "create table Vencimento (FK_Funcionario int, Ano int, Mes int, FK_Rubrica int, Montante decimal(12, 2))",
                       "insert into Escola values (1, 'Escola Básica da Lia'), (2, 'Escola Secundária do Milo')",
                       "insert into Grupo values (1, 'Docentes', 1), (2, 'Assistentes operacionais', 0), (3, 'Assistentes técnicos', 0)",
                       "insert into Funcionario values (1, 1, 1, 'Quadro', 1), (2, 1, 2, 'QZP', 1), (3, 1, 2, 'Contratado', 1), (4, 2, 1, 'Aposentacao', 1), (5, 3, 2, 'Mobilidade', 1), (6, 2, 1, 'Quadro', 1)",
                       "insert into Rubrica values (1, 1, 'Vencimento base'), (2, 2, 'Subsídio de refeição'), (3, 3, 'Horas extraordinárias')"}
            SQL.X(BdItem.Pessoal, s)
        Next
        ' Each person's base pay and meal allowance every month; the teacher on contract is paid
        ' from September on.
        Dim bases = {1850.0, 1620.5, 1340.0, 905.0, 980.25, 870.0}
        For Each ano In {Date.Now.Year - 1, Date.Now.Year}
            For mes = 1 To If(ano = Date.Now.Year, Date.Now.Month, 12)
                For f = 1 To bases.Length
                    If f = 3 AndAlso mes < 9 Then Continue For
                    Pagar(f, ano, mes, 1, bases(f - 1) * (1 + (ano - Date.Now.Year + 1) * 0.02))
                    Pagar(f, ano, mes, 2, 132.5)
                Next
                Pagar(6, ano, mes, 3, 40.0 * mes)
            Next
        Next
    End Sub

    Private Sub Pagar(ByVal funcionario As Integer, ByVal ano As Integer, ByVal mes As Integer, ByVal rubrica As Integer, ByVal montante As Double)
        SQL.X(BdItem.Pessoal, "insert into Vencimento values (@Funcionario, @Ano, @Mes, @Rubrica, @Montante)",
              SQL.Parameter("@Funcionario", funcionario), SQL.Parameter("@Ano", ano), SQL.Parameter("@Mes", mes),
              SQL.Parameter("@Rubrica", rubrica), SQL.Parameter("@Montante", montante))
    End Sub

    ''' <summary>The user's preferences, kept by the program: here it says what it would save.</summary>
    Private Class Preferencias
        Implements IPreferences

        Public Sub SetNaoMostrarAoEntrar(ByVal naoMostrar As Boolean) Implements IPreferences.SetNaoMostrarAoEntrar
            Console.WriteLine("Não exibir ao entrar: " & naoMostrar)
        End Sub
    End Class

End Module
