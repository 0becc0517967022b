Imports MilaLia.Core
Imports MilaLia.Core.Shared

''' <summary>
''' The staff database on the SQL Server stand-in, in a fresh directory: two schools, teachers and
''' two non-teaching groups, salaries paid in March of this year and of 2023, none in April.
''' </summary>
Public Class Pessoal

    ''' <summary>
    ''' A new Guid per run gives each test run its own directory.
    ''' </summary>
    Public Shared ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "pessoal-dashboard-tests-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The connection string names that directory, so the database lives there.
    ''' </summary>
    Public Shared ReadOnly Cnn As String = "Data Source=standin:" & Dir & ";Initial Catalog=Pessoal"
    ''' <summary>
    ''' Salaries are seeded for the current year, which is the year the dashboard opens on.
    ''' </summary>
    Public Shared ReadOnly Ano As Integer = Date.Now.Year

    Public Sub New()
        ' The connection string has to be registered before any statement runs against
        ' BdItem.Pessoal.
        SQL.SetConnectionString(BdItem.Pessoal, Cnn)
        ' Employee 3 has no salary and employee 6 is inactive. The 2023 salaries go only to
        ' employees 1 and 4, both in school 1.
        For Each s In {"create table Escola (PK_Escola int, Nome varchar(100))",
                       "create table Grupo (PK_Grupo int, Designacao varchar(100), Docente bit)",
                       "create table Funcionario (PK_Funcionario int, FK_Grupo int, FK_Escola int, Situacao varchar(20), Ativo bit)",
                       "create table Rubrica (PK_Rubrica int, Ordem int, Designacao varchar(100))",
                       "create table Vencimento (FK_Funcionario int, Ano int, Mes int, FK_Rubrica int, Montante decimal(12, 2))",
                       "insert into Escola values (1, 'Escola Básica da Lia'), (2, 'Escola Secundária do Milo')",
                       "insert into Grupo values (1, 'Docentes', 1), (2, 'Assistentes operacionais', 0), (3, 'Assistentes técnicos', 0)",
                       "insert into Funcionario values (1, 1, 1, 'Quadro', 1), (2, 1, 2, 'QZP', 1), (3, 1, 2, 'Contratado', 1), (4, 2, 1, 'Aposentacao', 1), (5, 3, 2, 'Mobilidade', 1), (6, 2, 1, 'Quadro', 0)",
                       "insert into Rubrica values (1, 1, 'Vencimento base'), (2, 2, 'Subsídio de refeição')",
                       "insert into Vencimento values (1, " & Ano & ", 3, 1, 1500), (1, " & Ano & ", 3, 2, 100), (2, " & Ano & ", 3, 1, 1400), (4, " & Ano & ", 3, 1, 800), (4, " & Ano & ", 3, 2, 100.05), (5, " & Ano & ", 3, 1, 950)",
                       "insert into Vencimento values (1, 2023, 3, 1, 1300), (4, 2023, 3, 1, 700)"}
            SQL.X(BdItem.Pessoal, s)
        Next
    End Sub

End Class

''' <summary>
''' Ties the name "pessoal" to the Pessoal fixture, so every class in that collection receives the
''' same instance.
''' </summary>
<CollectionDefinition("pessoal")>
Public Class PessoalCollection
    Implements ICollectionFixture(Of Pessoal)
End Class
