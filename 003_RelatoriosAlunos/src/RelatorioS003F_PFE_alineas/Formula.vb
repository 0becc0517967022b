' Holds the data for one report, identified by the default key "S003F_PFE_alineas": header text
' fields, a list of per-student rows (Dados) and a list of summary rows (Estatistica). The caller
' fills these properties, and reporting code then reads them. The only derived value is
' NumeroAlunos, which is recomputed from ListaDados on every read, so adding or removing rows
' keeps it current without any extra call.
Imports MilaLia.Reporting
Imports System.Linq

Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Public Class Formula
    ''' <summary>
    ''' Starts as "S003F_PFE_alineas" but is a writable property, so a caller can overwrite the
    ''' report key.
    ''' </summary>
    Property IDRelatorio As String = "S003F_PFE_alineas"
    Property Legenda As String
    Property DTNome As String
    Property Secretario As String
    Property OrgaoGestao As String
    ''' <summary>
    ''' Both lists are created with the object, so an unfilled report exposes empty lists rather
    ''' than Nothing. This holds unless a caller assigns Nothing, in which case NumeroAlunos fails
    ''' when read.
    ''' </summary>
    Property ListaDados As New List(Of Dados)
    Property ListaEstatistica As New List(Of Estatistica)
    Property NomeCurso As String
    Property Ano As String
    Property AnoLetivo As String
    Property Escola As String
    Property Turma As String
    Property Periodo As String
    ''' <summary>
    ''' An unset value reads as False.
    ''' </summary>
    Property SemFaltas As Boolean

    ''' <summary>
    ''' Returns the current row count, for example 0 before any rows are added and 25 after 25 rows
    ''' are added. Values in ListaEstatistica are not included.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Every value is a String, so no numeric parsing or validation happens here. Each row has
    ''' exactly ten numbered slots, and anything past ten has no property to go into.
    ''' </summary>
    Public Class Dados
        Property Nome As String
        Property NMatricula As String
        Property Averbamentos As String
        Property NProcesso As String
        Property TipoFormacao1 As String
        Property TipoFormacao2 As String
        Property TipoFormacao3 As String
        Property TipoFormacao4 As String
        Property TipoFormacao5 As String
        Property TipoFormacao6 As String
        Property TipoFormacao7 As String
        Property TipoFormacao8 As String
        Property TipoFormacao9 As String
        Property TipoFormacao10 As String
        Property Disc1 As String
        Property Disc2 As String
        Property Disc3 As String
        Property Disc4 As String
        Property Disc5 As String
        Property Disc6 As String
        Property Disc7 As String
        Property Disc8 As String
        Property Disc9 As String
        Property Disc10 As String
        ''' <summary>
        ''' The properties form ten groups of six (FJ, FI, CF, CIF, AV, AL). Each group's numeric
        ''' suffix matches one DiscN and TipoFormacaoN slot.
        ''' </summary>
        Property FJ1 As String
        Property FI1 As String
        Property CF1 As String
        Property CIF1 As String
        Property AV1 As String
        Property AL1 As String
        Property FJ2 As String
        Property FI2 As String
        Property CF2 As String
        Property CIF2 As String
        Property AV2 As String
        Property AL2 As String
        Property FJ3 As String
        Property FI3 As String
        Property CF3 As String
        Property CIF3 As String
        Property AV3 As String
        Property AL3 As String
        Property FJ4 As String
        Property FI4 As String
        Property CF4 As String
        Property CIF4 As String
        Property AV4 As String
        Property AL4 As String
        Property FJ5 As String
        Property FI5 As String
        Property CF5 As String
        Property CIF5 As String
        Property AV5 As String
        Property AL5 As String
        Property FJ6 As String
        Property FI6 As String
        Property CF6 As String
        Property CIF6 As String
        Property AV6 As String
        Property AL6 As String
        Property FJ7 As String
        Property FI7 As String
        Property CF7 As String
        Property CIF7 As String
        Property AV7 As String
        Property AL7 As String
        Property FJ8 As String
        Property FI8 As String
        Property CF8 As String
        Property CIF8 As String
        Property AV8 As String
        Property AL8 As String
        Property FJ9 As String
        Property FI9 As String
        Property CF9 As String
        Property CIF9 As String
        Property AV9 As String
        Property AL9 As String
        Property FJ10 As String
        Property FI10 As String
        Property CF10 As String
        Property CIF10 As String
        Property AV10 As String
        Property AL10 As String
    End Class

    ''' <summary>
    ''' Each row pairs one Nivel text with ten Disc string columns. These columns use the same
    ''' suffixes 1 to 10 as the Disc properties in Dados.
    ''' </summary>
    Public Class Estatistica
        Property Nivel As String
        Property Disc1 As String
        Property Disc2 As String
        Property Disc3 As String
        Property Disc4 As String
        Property Disc5 As String
        Property Disc6 As String
        Property Disc7 As String
        Property Disc8 As String
        Property Disc9 As String
        Property Disc10 As String
    End Class

End Class
End Namespace
