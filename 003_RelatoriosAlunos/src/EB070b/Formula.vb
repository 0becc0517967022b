' Holds values for one report: school, title, image and an identifier.
Namespace Relatorios.Alunos.EB070b
    Public Class Formula
        ''' <summary>
        ''' Preset to EB070b but still settable by callers.
        ''' </summary>
        Public Property IDRelatorio As String = "EB070b"
        Public Property Escola As String
        Public Property TituloReport As String
        Public Property Imagem As System.Drawing.Image

    End Class

End Namespace
