Imports System.Configuration
Imports MilaLia.Core.Shared

''' <summary>
''' Does the scheduler's part for one task of RalreBex: reads the connection strings of the config
''' file (named after BdItem) into a dictionary, creates the task named on the command line, hands
''' it the connections (where it has SetupDataConnections) and runs it.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("uso: RalreBexStart <tarefa>   (ex.: RecalcularGraficos)")
            Return 2
        End If

        Dim connections As New Dictionary(Of BdItem, String)
        For Each cs As ConnectionStringSettings In ConfigurationManager.ConnectionStrings
            Dim item As BdItem
            If [Enum].TryParse(cs.Name, True, item) Then connections(item) = cs.ConnectionString
        Next

        Dim tipo = GetType(RalreBex.NotificaDL55).Assembly.GetTypes().FirstOrDefault(Function(t) String.Equals(t.Name, args(0), StringComparison.OrdinalIgnoreCase))
        If tipo Is Nothing OrElse tipo.GetMethod("Run", Type.EmptyTypes) Is Nothing Then
            Console.Error.WriteLine("Tarefa desconhecida: " & args(0))
            Return 2
        End If

        Dim tarefa As Object = Activator.CreateInstance(tipo)
        If tipo.GetMethod("SetupDataConnections", {GetType(Dictionary(Of BdItem, String))}) IsNot Nothing Then
            tarefa.SetupDataConnections(connections)
        End If
        tarefa.Run()
        Console.WriteLine(tipo.Name & ": terminada")
        Return 0
    End Function
End Module
