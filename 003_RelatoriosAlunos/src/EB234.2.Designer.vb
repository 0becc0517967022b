Option Strict Off
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Microsoft.VisualBasic

Namespace Relatorios.Alunos
Partial Public Class EB234
    Inherits Telerik.Reporting.Report

    Partial Public Class Construtor

        Public Property NomeAluno As String
        Public Property NumeroAluno As String
        Public Property FotoAluno As System.Drawing.Image

    End Class

    Public Class Formula

        Public Property Disc1 As String
        Public Property Classif_Disc As String
        Public Property Alinea As String
        Public Property ADadas As Integer
        Public Property AAssistidas As Integer
        Public Property APrevistas As Integer
        Public Property FInjustificadas As Integer
        Public Property FJustificadas As Integer
        Public Property FMaterial As Integer
        Public Property PerfilDominios As New List(Of PerfilDominio)

        Public ReadOnly Property TemPerfil As Boolean
            Get
                Return Me.PerfilDominios.Any
            End Get
        End Property

    End Class
End Class
End Namespace
