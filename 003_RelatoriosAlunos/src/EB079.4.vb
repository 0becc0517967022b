' Declares plain data holders nested inside a Telerik report class. Configuracao holds four
' Boolean flags, Cabecalho holds nineteen numbered string slots, and Construtor holds report-wide
' text values plus one flag. Formula holds a per-row record made of two integer identifiers, a
' name, several final-result strings and thirteen numbered F/N string pairs. None of these classes
' contains logic.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB079
    Inherits Telerik.Reporting.Report
    Partial Public Class Configuracao
        ''' <summary>
        ''' The four flags default to False on a new instance, so each stays False until a caller
        ''' sets it.
        ''' </summary>
        Public Property EscondeData As Boolean
        Public Property EscondeDiretor As Boolean
        Public Property EscondeDT As Boolean
        Public Property EscondeSecretario As Boolean
    End Class
    ''' <summary>
    ''' Every slot is a String that defaults to Nothing. There are nineteen slots here, while
    ''' Formula has only thirteen numbered pairs, so the two counts do not line up one to one.
    ''' </summary>
    Public Class Cabecalho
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
        Public Property Disc11 As String
        Public Property Disc12 As String
        Public Property Disc13 As String
        Public Property Disc14 As String
        Public Property Disc15 As String
        Public Property Disc16 As String
        Public Property Disc17 As String
        Public Property Disc18 As String
        Public Property Disc19 As String
    End Class
    ''' <summary>
    ''' The String members default to Nothing, so a caller must assign every value it needs.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property TituloDocente As String
        Public Property DT As String
        Public Property OrgaoGestao As String
        Public Property NomeOrgaoGestao As String
        Public Property Legenda As String
        Public Property LegendaObservacoes As String
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property CursoCEF As String
        ''' <summary>
        ''' This is the only member of Construtor with an initializer, so it starts True, unlike the
        ''' Boolean flags in Configuracao.
        ''' </summary>
        Public Property MostraFaltas As Boolean = True
    End Class
    Partial Public Class Formula
        ''' <summary>
        ''' These two members are Integers, so an unassigned record holds 0 rather than Nothing.
        ''' </summary>
        Public Property NumMatric As Integer
        Public Property NumProc As Integer
        Public Property Nome As String
        Public Property CFinalCompSocioCultural As String
        Public Property CFinalCompCientifica As String
        Public Property CFinalCompTecnologica As String
        Public Property CFinalCompPratica As String
        Public Property CFinalCurso As String
        Public Property Averbamentos As String
        ''' <summary>
        ''' The F and N members run in pairs from 1 to 13 and are all Strings, so their values are
        ''' held as text and default to Nothing.
        ''' </summary>
        Public Property F1 As String
        Public Property N1 As String
        Public Property F2 As String
        Public Property N2 As String
        Public Property F3 As String
        Public Property N3 As String
        Public Property F4 As String
        Public Property N4 As String
        Public Property F5 As String
        Public Property N5 As String
        Public Property F6 As String
        Public Property N6 As String
        Public Property F7 As String
        Public Property N7 As String
        Public Property F8 As String
        Public Property N8 As String
        Public Property F9 As String
        Public Property N9 As String
        Public Property F10 As String
        Public Property N10 As String
        Public Property F11 As String
        Public Property N11 As String
        Public Property F12 As String
        Public Property N12 As String
        Public Property F13 As String
        Public Property N13 As String
    End Class

End Class
End Namespace
