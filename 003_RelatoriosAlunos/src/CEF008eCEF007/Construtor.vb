' Plain property holders for the CEF007 and CEF008 reports: Construtor carries settings shared by
' a whole report, while Formula inherits them and adds one student's values.
Imports Relatorios.Alunos.NRT011
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Drawing
Imports Relatorios

Namespace Relatorios.Alunos.CEF008eCEF007
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property CargoDirecao As String
        Public Property AnoLetivo1 As String
        Public Property AnoLetivo2 As String
        Public Property Turma1 As String
        Public Property Turma2 As String
        Public Property ImagemRodape As System.Drawing.Image
        ''' <summary>
        ''' Selects which report kind is produced; an unset value is CEF007, the enum's first
        ''' member.
        ''' </summary>
        Public Property RelaotorioAimprimir As TipoRelatorio

        Public Enum TipoRelatorio
            CEF007
            CEF008
        End Enum
    End Class

    ''' <summary>
    ''' Each instance repeats the inherited report-wide settings alongside its own student's fields.
    ''' </summary>
    Public Class Formula
        Inherits Construtor
        Public Property NumProcesso As String
        Public Property NomeAluno As String
        Public Property CF As String
        Public Property CF_1ano As String
        Public Property CF_2ano As String
    End Class


End Namespace
