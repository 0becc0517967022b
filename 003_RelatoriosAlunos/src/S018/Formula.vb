' Holds report data in settable properties that run no code of their own: an image, a date split
' into three strings, and several text fields.
Namespace Relatorios.Alunos.S018
    Public Class Formula

#Region "Propriedades"

        Public Property ImagemMEC As System.Drawing.Image

        Public Property Ano As String

        Public Property CargoDireccao As String

        Public Property CargoServicosAdministrativos As String

        ''' <summary>
        ''' Dia, Mes and Ano are separate free strings, so nothing here checks that they form a
        ''' valid date.
        ''' </summary>
        Public Property Dia As String

        Public Property Escola As String

        Public Property Localidade As String

        Public Property Mes As String

        Public Property TextoCentral As String

#End Region

    End Class
End Namespace
