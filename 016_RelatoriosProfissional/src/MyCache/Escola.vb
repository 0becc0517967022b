' Holds a school's descriptive text fields and its report logos, with each logo kept as raw bytes.
' For most logos, assigning the byte property immediately converts it through
' Images.ToWhiteImageIfEmpty and stores the resulting Image, so reports can read a ready Image.
' The centre logo instead converts its bytes on every read of ImagemCentro.
Imports System.Drawing
Imports MilaLia.Core.Extensions

Namespace MyCache
Public Class Escola

    Public Property Nome As String
    Public Property Empresa As String
    Public Property EscolaLicenciada As String
    Public Property Curso As String
    Public Property AnoInicioFim As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String
    Public Property Morada As String

    Public Property AjustarLogotiposComMuitaInformacao As Boolean

#Region "Imagens Logótipo"
    ''' <summary>
    ''' ImagemDireita is publicly settable, so assigning it directly bypasses LogotipoDireita and
    ''' the two can then disagree; set it through the byte property instead.
    ''' </summary>
    Public Property ImagemDireita As Image
    Private _LogotipoDireita As Byte()
    Public Property LogotipoDireita As Byte()
        Get
            Return _LogotipoDireita
        End Get
        Set(ByVal value As Byte())

            ' The bytes are stored before conversion, so if ToWhiteImageIfEmpty throws,
            ' LogotipoDireita already holds the new bytes while ImagemDireita keeps its previous
            ' value.
            _LogotipoDireita = value
            ImagemDireita = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property ImagemEsquerda As Image

    Private _LogotipoEsquerda As Byte()
    ''' <summary>
    ''' Uses the same byte-to-image pairing, and each assignment reruns the conversion into
    ''' ImagemEsquerda, even when the bytes are identical.
    ''' </summary>
    Public Property LogotipoEsquerda As Byte()
        Get
            Return _LogotipoEsquerda
        End Get
        Set(ByVal value As Byte())

            _LogotipoEsquerda = value
            ImagemEsquerda = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property ImagemRodape As Image

    Private _LogotipoImagemRodape As Byte()
    ''' <summary>
    ''' The getter returns the stored array itself, so changing its elements afterwards does not
    ''' refresh ImagemRodape.
    ''' </summary>
    Public Property LogotipoImagemRodape As Byte()
        Get
            Return _LogotipoImagemRodape
        End Get
        Set(ByVal value As Byte())

            _LogotipoImagemRodape = value
            ImagemRodape = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property MinisterioTrabalho As Image
    Private _LogotipoMinisterioTrabalho As Byte()
    ''' <summary>
    ''' Each ministry logo follows the same set-time conversion into its paired Image property.
    ''' </summary>
    Public Property LogotipoMinisterioTrabalho As Byte()
        Get
            Return _LogotipoMinisterioTrabalho
        End Get
        Set(ByVal value As Byte())

            _LogotipoMinisterioTrabalho = value
            MinisterioTrabalho = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property SoMinisterioTrabalho As Image
    Private _LogotipoSoMinisterioTrabalho As Byte()
    Public Property LogotipoSoMinisterioTrabalho As Byte()
        Get
            Return _LogotipoSoMinisterioTrabalho
        End Get
        Set(ByVal value As Byte())

            _LogotipoSoMinisterioTrabalho = value
            SoMinisterioTrabalho = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property MinisterioEducacao As Image
    Private _LogotipoMinisterioEducacao As Byte()
    Public Property LogotipoMinisterioEducacao As Byte()
        Get
            Return _LogotipoMinisterioEducacao
        End Get
        Set(ByVal value As Byte())

            _LogotipoMinisterioEducacao = value
            MinisterioEducacao = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    Public Property SoMinisterioEducacao As Image
    Private _LogotipoSoMinisterioEducacao As Byte()
    Public Property LogotipoSoMinisterioEducacao As Byte()
        Get
            Return _LogotipoSoMinisterioEducacao
        End Get
        Set(ByVal value As Byte())

            _LogotipoSoMinisterioEducacao = value
            SoMinisterioEducacao = Images.ToWhiteImageIfEmpty(value)

        End Set
    End Property

    ''' <summary>
    ''' Unlike the other logos, no Image is stored here: each read converts _LogotipoCentro through
    ''' Images.ToImage, so repeated reads repeat the conversion.
    ''' </summary>
    Public ReadOnly Property ImagemCentro As Image
        Get
            Return Images.ToImage(_LogotipoCentro)
        End Get
    End Property
    Private _LogotipoCentro As Byte()
    Public Property LogotipoCentro As Byte()
        Get
            Return _LogotipoCentro
        End Get
        Set(ByVal value As Byte())

            ' Only the bytes are stored, and ImagemCentro picks up the change on its next read.
            _LogotipoCentro = value

        End Set
    End Property
#End Region

End Class
End Namespace
