' Holds the data a report binds to. Construtor carries a student's identity fields and fixes the
' report identifier. Formula extends it with a document type, six yearly-assessment lists (one per
' schooling level), observations and an administrative-role text. AvaliacaoAnual has only a
' read-only Linha with a fixed value.
Imports System.Drawing
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB184
Public Class Construtor

    Public Sub New()
        ' Because this is set here, every instance, including Formula through its base
        ' constructor, carries the identifier without the caller assigning it.
        IDRelatorio = "EB184"
    End Sub

    Property NumProcesso As String
    Property NomeAluno As String
    Property Naturalidade As String
    Property NomePai As String
    Property NomeMae As String
    Property DataNascimento As String
    Property Freguesia As String
    Property Concelho As String
    Property FotografiaAluno As Image
    Property NumDocID As String
    Property IDRelatorio As String
End Class
Public Class Formula

    Inherits Construtor

    Public Class AvaliacaoAnual

        Public ReadOnly Property Linha As String
            Get
                Return ""
            End Get
        End Property

    End Class

    Public Sub New()
        ' Each list starts empty rather than Nothing, so SetToReport can read Count directly.
        AvaliacoesAnuais_PrimeiroCiclo = New List(Of AvaliacaoAnual)
        AvaliacoesAnuais_SegundoCiclo = New List(Of AvaliacaoAnual)
        AvaliacoesAnuais_TerceiroCiclo = New List(Of AvaliacaoAnual)
        AvaliacoesAnuais_Secundario = New List(Of AvaliacaoAnual)
        AvaliacoesAnuais_CEF = New List(Of AvaliacaoAnual)
        AvaliacoesAnuais_Vocacional = New List(Of AvaliacaoAnual)

        ' Shows "--" when the caller never assigns these two texts.
        Me.Observacoes = "--"
        Me.CargoServicosAdministrativos = "--"
    End Sub

    Property TipoDocID As String
    Property AvaliacoesAnuais_PrimeiroCiclo As List(Of AvaliacaoAnual)
    Property AvaliacoesAnuais_SegundoCiclo As List(Of AvaliacaoAnual)
    Property AvaliacoesAnuais_TerceiroCiclo As List(Of AvaliacaoAnual)
    Property AvaliacoesAnuais_Secundario As List(Of AvaliacaoAnual)
    Property AvaliacoesAnuais_CEF As List(Of AvaliacaoAnual)
    Property AvaliacoesAnuais_Vocacional As List(Of AvaliacaoAnual)
    Property Observacoes As String
    Property CargoServicosAdministrativos As String
End Class
End Namespace
