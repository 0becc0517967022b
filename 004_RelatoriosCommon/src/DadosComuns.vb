' Holds the school's shared identity data for reports. DadosComuns exposes one Shared Escola
' instance, and Escola keeps contact text plus six logos as byte arrays. Each logo is paired with
' a read-only Image property that converts the stored bytes through the ToImage extension.
Imports MilaLia.Core.Extensions

Public Class DadosComuns
    ''' <summary>
    ''' Shared and auto-initialised, so it is not Nothing at start, and every caller in the
    ''' application domain reads and changes the same object.
    ''' </summary>
    Public Shared Property Escola As New MyCache.Escola

    ''' <summary>
    ''' The private constructor means the class cannot be created; it only serves its Shared member.
    ''' </summary>
    Private Sub New()

    End Sub
End Class


Namespace MyCache
Public Class Escola
    Public Property Nome As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String

    ''' <summary>
    ''' Set by the school when its logos carry much information: Utils.SetDadosComuns then lets
    ''' PictureBoxHelper configure the picture boxes.
    ''' </summary>
    Public Property AjustarLogotiposComMuitaInformacao As Boolean

    ''' <summary>
    ''' Nothing is cached here: each read calls ToImage on whatever bytes LogotipoCentro holds at
    ''' that moment.
    ''' </summary>
    Public ReadOnly Property ImagemCentro As Drawing.Image
        Get
            Return _LogotipoCentro.ToImage()
        End Get
    End Property

    Private _LogotipoCentro As Byte()

    ''' <summary>
    ''' The setter keeps the caller's array reference, not a copy, so editing that array afterwards
    ''' changes what ImagemCentro returns.
    ''' </summary>
    Public Property LogotipoCentro As Byte()
        Get
            Return _LogotipoCentro
        End Get
        Set(value As Byte())
            _LogotipoCentro = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as ImagemCentro, for the right-hand logo.
    ''' </summary>
    Public ReadOnly Property ImagemDireita As Drawing.Image
        Get
            Return _LogotipoDireita.ToImage()
        End Get
    End Property

    Private _LogotipoDireita As Byte()

    Public Property LogotipoDireita As Byte()
        Get
            Return _LogotipoDireita
        End Get
        Set(value As Byte())
            _LogotipoDireita = value
        End Set
    End Property

    Public ReadOnly Property ImagemEsquerda As Drawing.Image
        Get
            Return _LogotipoEsquerda.ToImage()
        End Get
    End Property

    Private _LogotipoEsquerda As Byte()

    Public Property LogotipoEsquerda As Byte()
        Get
            Return _LogotipoEsquerda
        End Get
        Set(value As Byte())
            _LogotipoEsquerda = value
        End Set
    End Property

    ''' <summary>
    ''' Converted on every read, like the other Imagem properties.
    ''' </summary>
    Public ReadOnly Property ImagemSecretariaRegional As Drawing.Image
        Get
            Return _LogotipoSecretariaRegional.ToImage()
        End Get
    End Property

    Private _LogotipoSecretariaRegional As Byte()

    Public Property LogotipoSecretariaRegional As Byte()
        Get
            Return _LogotipoSecretariaRegional
        End Get
        Set(value As Byte())
            _LogotipoSecretariaRegional = value
        End Set
    End Property

    Public ReadOnly Property ImagemFundoSocialEuropeu As Drawing.Image
        Get
            Return _LogotipoFundoSocialEuropeu.ToImage()
        End Get
    End Property

    Private _LogotipoFundoSocialEuropeu As Byte()

    Public Property LogotipoFundoSocialEuropeu As Byte()
        Get
            Return _LogotipoFundoSocialEuropeu
        End Get
        Set(value As Byte())
            _LogotipoFundoSocialEuropeu = value
        End Set
    End Property

    ''' <summary>
    ''' Each Logotipo field starts as Nothing until set, and the matching Imagem getter passes that
    ''' Nothing straight to ToImage.
    ''' </summary>
    Public ReadOnly Property ImagemEscola As Drawing.Image
        Get
            Return _LogotipoEscola.ToImage()
        End Get
    End Property

    Private _LogotipoEscola As Byte()

    Public Property LogotipoEscola As Byte()
        Get
            Return _LogotipoEscola
        End Get
        Set(value As Byte())
            _LogotipoEscola = value
        End Set
    End Property

    ''' <summary>
    ''' When not set, this defaults to Esquerda, the first Posicao member with value 0.
    ''' </summary>
    Public Property PosicaoLogotipoFundoSocialEuropeu As Enums.Posicao

End Class
End Namespace
