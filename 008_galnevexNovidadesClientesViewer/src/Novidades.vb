''' <summary>
''' Holds one news entry; its image is carried as Base64 text, which GetImageByteArray decodes to
''' bytes, failing on null or malformed text.
''' </summary>
Class Novidades
    Public Property Id As Integer
    Public Property Titulo As String
    Public Property Link As String
    Public Property DescricaoLink As String
    Public Property Texto As String
    Public Property Imagem As String
    Public Property NomeImagem As String

    Public Function GetImageByteArray() As Byte()
        Return Convert.FromBase64String(Imagem)

    End Function
End Class
