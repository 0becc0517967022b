' Adds one discipline's module and attendance figures to the inherited school and student fields,
' and exposes two flags that say whether the optional global-appreciation and support-measure
' texts hold a value.
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos.EB168
Public Class Formula
    Inherits Construtor
    Public Property Disciplina As String
    ''' <summary>
    ''' Counts are kept as strings, so no arithmetic or range checks happen here.
    ''' </summary>
    Public Property TotalModulosPrevistos As String
    Public Property TotalModulosRealizados As String
    Public Property ModulosConcluidos As String
    Public Property ModulosEmAtraso As String
    Public Property AulasP As String
    Public Property AulasA As String
    Public Property AulasD As String
    Public Property FaltasJ As String
    Public Property FaltasI As String
    Public Property FaltasT As String

    Public ReadOnly Property MedidasDeApoio As Boolean
        Get
            ' The result rests on the imported NullOrEmpty extension.
            Return Not MedidasApoio.NullOrEmpty()
        End Get
    End Property

    Public ReadOnly Property Apreciacao As Boolean
        Get
            Return Not ApreciacaoGlobal.NullOrEmpty()
        End Get
    End Property
End Class
End Namespace
