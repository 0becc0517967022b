' Holds the data for one report: header text, selection parameters and a list of rows. A caller
' fills the properties and appends Dados objects to ListaDados, and NumeroAlunos is read from that
' list rather than stored, so it matches the rows added. Each Dados row has nine numbered slots,
' and every field in it except ComSombreado is a String.
Imports System.ComponentModel
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Util
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos

Namespace Relatorios.Alunos.S003F_PF_PFES
Public Class Formula

    ''' <summary>
    ''' The default identifier is set at construction, but the property is writable, so a caller can
    ''' replace it.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003F_PF_PFES"

    Public Property Legenda As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String
    ''' <summary>
    ''' The list starts empty, so rows can be added without a null check and NumeroAlunos returns 0
    ''' before any are added; setting it to Nothing would make NumeroAlunos throw.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    'Parametros
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String

    Public Property Periodo As String

    ''' <summary>
    ''' The count is recomputed from ListaDados on each read, so there is no separate counter to
    ''' keep in sync; for example, after three rows are added it returns 3.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Each instance is one entry of ListaDados, holding that row's values.
    ''' </summary>
    Public Class Dados
        ''' <summary>
        ''' As a Boolean, this flag is False unless a caller sets it.
        ''' </summary>
        Public Property ComSombreado As Boolean
        'Campos Tabela 1
        Public Property Nome As String
        Public Property NMatricula As String
        Public Property Averbamentos As String
        Public Property NProcesso As String

        ''' <summary>
        ''' The number on each TipoFormacao, Disc and FJ/FI/CF/CIF/AV field ties it to a slot from 1
        ''' to 9; any slot a caller leaves unset stays Nothing.
        ''' </summary>
        Public Property TipoFormacao1 As String
        Public Property TipoFormacao2 As String
        Public Property TipoFormacao3 As String
        Public Property TipoFormacao4 As String
        Public Property TipoFormacao5 As String
        Public Property TipoFormacao6 As String
        Public Property TipoFormacao7 As String
        Public Property TipoFormacao8 As String
        Public Property TipoFormacao9 As String


        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String

        ''' <summary>
        ''' This five-field group belongs to slot 1; groups 2 to 9 below repeat the same fields for
        ''' their own slot numbers.
        ''' </summary>
        Public Property FJ1 As String
        Public Property FI1 As String
        Public Property CF1 As String
        Public Property CIF1 As String
        Public Property AV1 As String

        Public Property FJ2 As String
        Public Property FI2 As String
        Public Property CF2 As String
        Public Property CIF2 As String
        Public Property AV2 As String

        Public Property FJ3 As String
        Public Property FI3 As String
        Public Property CF3 As String
        Public Property CIF3 As String
        Public Property AV3 As String

        Public Property FJ4 As String
        Public Property FI4 As String
        Public Property CF4 As String
        Public Property CIF4 As String
        Public Property AV4 As String

        Public Property FJ5 As String
        Public Property FI5 As String
        Public Property CF5 As String
        Public Property CIF5 As String
        Public Property AV5 As String

        Public Property FJ6 As String
        Public Property FI6 As String
        Public Property CF6 As String
        Public Property CIF6 As String
        Public Property AV6 As String

        Public Property FJ7 As String
        Public Property FI7 As String
        Public Property CF7 As String
        Public Property CIF7 As String
        Public Property AV7 As String

        Public Property FJ8 As String
        Public Property FI8 As String
        Public Property CF8 As String
        Public Property CIF8 As String
        Public Property AV8 As String

        Public Property FJ9 As String
        Public Property FI9 As String
        Public Property CF9 As String
        Public Property CIF9 As String
        Public Property AV9 As String

    End Class

End Class
End Namespace
