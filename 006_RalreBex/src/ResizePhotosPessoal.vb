' Resizes staff photos by calling the inherited ResizePhotos.Resize with a fixed identifier, the
' key column PK_ImagensPessoal, the image column Imagem, the table Imagens_Pessoal and False,
' whose meaning is set in ResizePhotos. SetupDataConnections registers IMAGENS and BASICO for both
' SubSonic and the SQL helper. The parameterless overload copies the SubSonic defaults into the
' SQL helper, so it assumes those defaults were already set.
Imports GalmelioDal.SubSonicHelper.Provider
Imports MilaLia.Core
Imports MilaLia.Core.Shared

Public Class ResizePhotosPessoal
    Inherits ResizePhotos
    Implements ITaskGalmelio

    '------------------------------------------------------------------------
    ReadOnly Property Application As AppItem Implements ITaskGalmelio.Application
        Get
            Return AppItem.PESSOAL
        End Get
    End Property

    ReadOnly Property Description As String Implements ITaskGalmelio.Description
        Get
            Return "Redimensiona as fotos do pessoal"
        End Get
    End Property

    '------------------------------------------------------------------------
    Public Overloads Sub Run() Implements ITaskGalmelio.Run

        Resize("2BC5A234-1222-4BBE-B16A-70F258700EE8", "PK_ImagensPessoal", "Imagem", "Imagens_Pessoal", False)

    End Sub

    ''' <summary>
    ''' Both IMAGENS and BASICO keys must be in the dictionary, otherwise its indexer throws
    ''' KeyNotFoundException.
    ''' </summary>
    Public Overloads Sub SetupDataConnections(connections As Dictionary(Of BdItem, String)) Implements ITaskGalmelio.SetupDataConnections
        '--------------- Bases de dados utilizadas
        'Imagens
        SubsonicProviderHelpers.Imagens.SetDefaultConnectionString(connections(BdItem.IMAGENS))
        'Basico
        SubsonicProviderHelpers.Basico.SetDefaultConnectionString(connections(BdItem.BASICO))
        '--------------- Scripts utilizados
        'Imagens
        SQL.SetConnectionString(BdItem.IMAGENS, connections(BdItem.IMAGENS))

        SQL.SetConnectionString(BdItem.BASICO, connections(BdItem.BASICO))
    End Sub

    ''' <summary>
    ''' Reads the SubSonic defaults, so it only works after they were set elsewhere, e.g. by the
    ''' other overload.
    ''' </summary>
    Public Overloads Sub SetupDataConnections()
        SQL.SetConnectionString(BdItem.IMAGENS, SubsonicProviderHelpers.Imagens.DefaultConnectionString)

        SQL.SetConnectionString(BdItem.BASICO, SubsonicProviderHelpers.Basico.DefaultConnectionString)

    End Sub

    Public ReadOnly Property TaskName As String Implements ITaskGalmelio.TaskName
        Get
            Return "Redimensionar fotos"
        End Get
    End Property

End Class
