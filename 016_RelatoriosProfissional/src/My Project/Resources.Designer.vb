Namespace My.Resources

    ''' <summary>
    ''' The project's resources (My Project\Resources.resx), read by name.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Relatorios.Profissional.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

    End Module

End Namespace
