Imports System.Reflection

''' <summary>
''' Start of the upgrade program: AfterUpdate.exe path\to\web.config
''' </summary>
Public Module Program
    Public Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("Uso: AfterUpdate <web.config>")
            Return 1
        End If
        Try
            AfterUpdate(args(0))
        Catch ex As Exception
            ' A step that fails leaves its version unrecorded, so the next run starts from it again.
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        Console.WriteLine("Versão: " & VersionHelper.GetVersion(args(0)))
        Return 0
    End Function

    ''' <summary>
    ''' Runs every IUpdate step of this assembly on the file, in Version order; the first step
    ''' that throws stops the run.
    ''' </summary>
    Public Sub AfterUpdate(path As String)
        Dim steps = Assembly.GetExecutingAssembly().GetTypes().
            Where(Function(t) GetType(IUpdate).IsAssignableFrom(t) AndAlso t.IsClass AndAlso Not t.IsAbstract).
            Select(Function(t) DirectCast(Activator.CreateInstance(t), IUpdate)).
            OrderBy(Function(u) u.Version())
        For Each u In steps
            u.Run(path)
        Next
    End Sub
End Module
