' Holds the data for one report: header values such as course, year, school, class and signatory,
' plus a list of per-student rows (Dados), with the student count derived from that list.
Namespace Relatorios.Alunos.RelatorioSEC003_PF_PFS
Public Class Formula

    ''' <summary>
    ''' Defaults to "SEC003_PF" but stays settable, so a caller can assign a different identifier.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003_PF"

    Public Property Legenda As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String

    ''' <summary>
    ''' Starts as an empty list, so NumeroAlunos reads 0 before any rows are added.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String

    ''' <summary>
    ''' Counted on every read rather than stored, so it follows later additions and removals; for
    ''' example, after three Add calls it returns 3.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' One row per student; every value is a String, so any number or date formatting is done by
    ''' whoever fills the row.
    ''' </summary>
    Public Class Dados

        ''' <summary>
        ''' Per-row flag that is False unless the filling code sets it.
        ''' </summary>
        Public Property ComSombreado As Boolean

        Public Property Nome As String
        Public Property NMatricula As String
        Public Property Averbamentos As String
        Public Property NProcesso As String

        ''' <summary>
        ''' Ten fixed numbered slots; an eleventh would need a new property, and slots left unset
        ''' stay Nothing.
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
        Public Property TipoFormacao10 As String

        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String

        ''' <summary>
        ''' Thirty properties in FJ/FI/CF triples numbered 1 to 10, following the same fixed-slot
        ''' scheme as Disc1 to Disc10.
        ''' </summary>
        Public Property FJ1 As String
        Public Property FI1 As String
        Public Property CF1 As String
        Public Property FJ2 As String
        Public Property FI2 As String
        Public Property CF2 As String
        Public Property FJ3 As String
        Public Property FI3 As String
        Public Property CF3 As String
        Public Property FJ4 As String
        Public Property FI4 As String
        Public Property CF4 As String
        Public Property FJ5 As String
        Public Property FI5 As String
        Public Property CF5 As String
        Public Property FJ6 As String
        Public Property FI6 As String
        Public Property CF6 As String
        Public Property FJ7 As String
        Public Property FI7 As String
        Public Property CF7 As String
        Public Property FJ8 As String
        Public Property FI8 As String
        Public Property CF8 As String
        Public Property FJ9 As String
        Public Property FI9 As String
        Public Property CF9 As String
        Public Property FJ10 As String
        Public Property FI10 As String
        Public Property CF10 As String
    End Class
End Class
End Namespace
