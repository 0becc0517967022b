' Checks every stored student image and emails a list of the students whose image is absent, empty
' or made only of zero bytes. Run lets LogService decide whether the task may run, calls ForceRun,
' and records the run only if ForceRun returns normally. ForceRun works in two passes. First it
' reads all rows of Imagem from the IMAGENS database and collects the student key of each bad
' image. Then it loads each student through IdentAluno to build "NumeroProcesso Nome" lines.
' Because ForceRun is public, it can be called directly, without the gate or the log entry.
Imports System.Data
Imports GalmelioDal.DALIDENT
Imports GalmelioDal.SubSonicHelper.Provider
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Shared
Imports LogService = GalmelioServices.EnsinoBasico.LogService

Public Class NotificarFotosAlunosDanificadas
    Implements ITaskGalmelio

    ReadOnly Property Application As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.SISTEMA
        End Get
    End Property

    ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Notificar fotos de alunos danificadas"
        End Get
    End Property

    Public ReadOnly Property TaskID As String
        Get
            Return "2874A4B0-62A1-4A91-8CA5-537DC3F801B1"
        End Get
    End Property

    Public Sub Run() Implements ITaskGalmelio.Run
        Dim logService As New LogService(Me.TaskID, "")
        If Not logService.CanRunTask(Me.TaskID, 30) Then Return

        ' SetLog below is reached only when ForceRun returns without an exception.
        ForceRun()

        logService.SetLog(Me.TaskID)
    End Sub

    Public Sub ForceRun()
        Dim missingAlunos As New List(Of Integer)

        ' The whole Imagem table, image bytes included, is loaded into memory before any check.
        Using t = SQL.Q(BdItem.IMAGENS, "SELECT * FROM Imagem", SQL.EmptyParam)
            For Each row As DataRow In t.Rows
                Dim id = DataRows.Try(row, "PK_Imagem", 0)
                Dim idA = DataRows.Try(row, "FK_Aluno", 0)
                ' Each check throws so that a single Catch handles every bad case. An exception
                ' while reading the column lands there too and counts the student as damaged.
                Try
                    Dim imagem = DataRows.Try(Of Byte())(row, "Imagem", Nothing)
                    If imagem Is Nothing Then Throw New Exception
                    If imagem.Length = 0 Then Throw New Exception
                    ' An image whose bytes are all zero counts as damaged: {0,0,0,0} gives a count
                    ' of 4, equal to its length, while a single nonzero byte makes it pass.
                    If imagem.Where(Function(x) x = 0).Count = imagem.Length Then
                        Throw New Exception
                    End If
                Catch
                    ' Keys are not de-duplicated, so a student with several bad images appears
                    ' once per image in the email.
                    missingAlunos.Add(idA)
                End Try
            Next
        End Using

        Dim alunosComNome As New List(Of String)
        For Each idA In missingAlunos
            Dim aluno As New IdentAluno(idA)
            ' Students for which IdentAluno reports IsNew are left out of the email.
            If aluno.IsNew Then Continue For
            alunosComNome.Add(String.Join(" ", {aluno.NumeroProcesso, aluno.Nome}))
        Next

        ' No email is sent when no named student remains.
        If alunosComNome.Count = 0 Then Return

        ' The lines are joined with HTML line breaks and sent along with the task name to a fixed
        ' entry of Email.EMAILS.
        Email.Send(Me.TaskName, String.Join("<br />", alunosComNome), Email.EMAILS.RenneRix)
    End Sub

    ''' <summary>
    ''' ForceRun reads IMAGENS through the SQL helper and loads students through IdentAluno. All ten
    ''' BdItem keys must be present, or the indexer throws KeyNotFoundException.
    ''' </summary>
    Public Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections
        '--------------- Bases de dados utilizadas
        'Basico
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.BASICO))
        'Ident
        SubsonicProviderHelpers.Ident.SetDefaultConnectionString(connections(BdItem.IDENT))
        'Efa
        SubsonicProviderHelpers.Efa.SetDefaultConnectionString(connections(BdItem.EFA))
        'Formacao Modular
        SubsonicProviderHelpers.FModulares.SetDefaultConnectionString(connections(BdItem.FMODULARES))
        'Imagens
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.IMAGENS))
        'Misi
        SubsonicProviderHelpers.Misi.SetDefaultConnectionString(connections(BdItem.MISI))
        'Pessoal
        SubsonicProviderHelpers.Pessoal.SetDefaultConnectionString(connections(BdItem.PESSOAL))
        'Profissional
        SubsonicProviderHelpers.Profissional.SetDefaultConnectionString(connections(BdItem.PROFISSIONAL))
        'Recorrente
        SubsonicProviderHelpers.Recorrente.SetDefaultConnectionString(connections(BdItem.RECORRENTE))
        'Sase
        SubsonicProviderHelpers.Sase.SetDefaultConnectionString(connections(BdItem.SASE))

        '--------------- Scripts utilizados
        'Basico
        SQL.SetConnectionString(BdItem.BASICO, connections(BdItem.BASICO))
        'Ident
        SQL.SetConnectionString(BdItem.IDENT, connections(BdItem.IDENT))
        'Efa
        SQL.SetConnectionString(BdItem.EFA, connections(BdItem.EFA))
        'Formacao Modular
        SQL.SetConnectionString(BdItem.FMODULARES, connections(BdItem.FMODULARES))
        'Imagens
        SQL.SetConnectionString(BdItem.IMAGENS, connections(BdItem.IMAGENS))
        'Misi
        SQL.SetConnectionString(BdItem.MISI, connections(BdItem.MISI))
        'Pessoal
        SQL.SetConnectionString(BdItem.PESSOAL, connections(BdItem.PESSOAL))
        'Profissional
        SQL.SetConnectionString(BdItem.PROFISSIONAL, connections(BdItem.PROFISSIONAL))
        'Recorrente
        SQL.SetConnectionString(BdItem.RECORRENTE, connections(BdItem.RECORRENTE))
        'Sase
        SQL.SetConnectionString(BdItem.SASE, connections(BdItem.SASE))
    End Sub

    Public ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Notificar fotos de alunos danificadas"
        End Get
    End Property
End Class
