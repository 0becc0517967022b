' Renders one section that has a title and a body of text, sized to the caller's orientation and
' carrying the shared plan footer. A Dados instance supplies the data.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel
Imports Telerik.Reporting.Processing
Imports Relatorios.Alunos
Imports Relatorios.Alunos.EB205_PlanoTurma

Namespace Relatorios.Alunos
Partial Public Class Subreport_TextoUtilizador
    Inherits Telerik.Reporting.Report

    Sub New(ByVal landscape As Boolean, ByVal dados As Construtor)
        ' This call is required by the designer.
        InitializeComponent()
        Me.Width = New Unit(If(landscape, 27.7, 19.0), UnitType.Cm)

        Utils.setFooterPlanoTurma(pageFooterSection1, dados)
    End Sub

    ''' <summary>
    ''' The single Dados object becomes the report's data source.
    ''' </summary>
    Public Sub SetToReport(ByVal dados As Dados)
        DataSource = dados
    End Sub

    Public Class Dados
        Public Property Titulo As String
        Public Property Texto As String

        ''' <summary>
        ''' Parameterless constructor; the properties can be set afterwards.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal titulo As String, ByVal texto As String)
            Me.Titulo = titulo
            Me.Texto = texto
        End Sub
    End Class

End Class
End Namespace
