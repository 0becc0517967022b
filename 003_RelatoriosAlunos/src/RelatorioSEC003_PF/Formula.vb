' Carries the values a report formula reads for report SEC003_PF: one set of header fields
' (course, year, school, class, period, signatory fields) and a list of per-student rows. Rows are
' added to ListaDados, and NumeroAlunos is read from that list on demand, so the count always
' matches the rows present. Every field is a plain string, so any formatting is left to whoever
' fills or prints them.
Imports MilaLia.Core

Namespace Relatorios.Alunos.RelatorioSEC003_PF

    ''' <summary>
    ''' Classe que deve ser utilizada pela Fórmula do 
    ''' Relatório quando a utilização de parâmetros para
    ''' o preenchimento no Relatório
    ''' </summary>
    Public Class Formula

        ''' <summary>
        ''' The constructor does nothing itself; the property initializers still run, so IDRelatorio
        ''' and ListaDados are set on every new instance.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Defaults to the report code, and a caller may overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC003_PF"
        Public Property Legenda As String
        Public Property DTNome As String
        Public Property Secretario As String
        Public Property OrgaoGestao As String
        ''' <summary>
        ''' Created empty with each instance, so a fresh Formula reports zero students until rows
        ''' are added.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)

        Public Property NomeCurso As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Turma As String
        Public Property Periodo As String
        ''' <summary>
        ''' Defaults to False when no value is assigned.
        ''' </summary>
        Public Property ComSombreadoDeLinha As Boolean

        ''' <summary>
        ''' Not stored but recomputed from the list on each read, so adding three Dados rows makes
        ''' this return 3.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos As Integer
            Get
                Return ListaDados.Count
            End Get
        End Property

        ''' <summary>
        ''' One student row, with ten numbered slots that are filled independently and may be left
        ''' Nothing.
        ''' </summary>
        Public Class Dados

            Public Property Nome As String
            Public Property NMatricula As String
            Public Property Averbamentos As String
            Public Property NProcesso As String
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
            ''' Each suffix from 1 to 10 has one FJ, FI and CF value, matching the numbered Disc and
            ''' TipoFormacao slots above by suffix only.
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
