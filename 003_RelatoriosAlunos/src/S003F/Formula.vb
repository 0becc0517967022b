' Holds the data for one report whose identifier defaults to SEC003_PF. It carries header text,
' signature names with matching flags, display switches, and a list of per-row Dados records.
' Beyond the NumeroAlunos count it has no behaviour. The caller fills the properties and the list,
' and whatever reads the instance takes everything as plain values. Every field is a string or a
' Boolean, so formatting happens before values are assigned.
Namespace Relatorios.Alunos.S003F
Public Class Formula

    ''' <summary>
    ''' The initializer runs on every new instance, so each Formula starts with this identifier. The
    ''' public setter lets a caller replace it afterwards.
    ''' </summary>
    Public Property IDRelatorio As String = "SEC003_PF"

    ''' <summary>
    ''' These header strings have no initializer, so they stay Nothing until a caller sets them, not
    ''' an empty string.
    ''' </summary>
    Public Property Legenda As String
    Public Property DTNome As String
    Public Property Secretario As String
    Public Property OrgaoGestao As String

    ''' <summary>
    ''' Each Assinatura property shares its suffix with a name property above and an Esconder flag
    ''' below (DT, Secretario, OrgaoGestao). That shared suffix is the only link between them in
    ''' this class.
    ''' </summary>
    Public Property AssinaturaDT As String
    Public Property AssinaturaSecretario As String
    Public Property AssinaturaOrgaoGestao As String

    ''' <summary>
    ''' These flags default to False on a new instance, and nothing in this class reads them or
    ''' clears the related strings.
    ''' </summary>
    Public Property EsconderDT As Boolean
    Public Property EsconderSecretario As Boolean
    Public Property EsconderOrgaoGestao As Boolean


    ''' <summary>
    ''' The list is created at construction, so a fresh instance has an empty list rather than
    ''' Nothing, and NumeroAlunos returns 0 without a null check. The setter is public, so assigning
    ''' Nothing here would make NumeroAlunos throw a NullReferenceException.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    ''' <summary>
    ''' Niveis is also created empty and holds items of a type from the EB031 namespace. It is
    ''' independent of ListaDados and plays no part in NumeroAlunos.
    ''' </summary>
    Public Property Niveis As New List(Of EB031.Formula.Nivel)
    Public Property NomeCurso As String
    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Escola As String
    Public Property Turma As String
    Public Property Periodo As String
    ''' <summary>
    ''' These three switches default to False and are only stored, never read here.
    ''' </summary>
    Public Property MostraEstatistica As Boolean
    Public Property MostraLinhas As Boolean
    Public Property ComSombreado As Boolean



    ''' <summary>
    ''' The value is computed on every read from the current list rather than stored, and it has no
    ''' setter. For example, after adding three Dados items to ListaDados it returns 3, and after
    ''' removing one it returns 2.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    ''' <summary>
    ''' Dados is one row of ListaDados. Every property is a string with no initializer, so any slot
    ''' the caller leaves unset reads as Nothing, and numbers must already be formatted as text.
    ''' </summary>
    Public Class Dados

        Public Property Nome As String
        ''' <summary>
        ''' The TipoFormacao, Disc and Al properties each run from 1 to 21, and the FJ/FI/CF/CI/AV
        ''' groups use the same numbering. Data for one index is spread across them by suffix: index
        ''' 5, for example, is TipoFormacao5, Disc5, FJ5 through AV5, and Al5.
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
        Public Property TipoFormacao11 As String
        Public Property TipoFormacao12 As String
        Public Property TipoFormacao13 As String
        Public Property TipoFormacao14 As String
        Public Property TipoFormacao15 As String
        Public Property TipoFormacao16 As String
        Public Property TipoFormacao17 As String
        Public Property TipoFormacao18 As String
        Public Property TipoFormacao19 As String
        Public Property TipoFormacao20 As String
        Public Property TipoFormacao21 As String

        ''' <summary>
        ''' Disc1 to Disc21 mirror the TipoFormacao numbering. Adding a 22nd index would need new
        ''' properties in every numbered series, since there is no array or collection to extend.
        ''' </summary>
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
        Public Property Disc20 As String
        Public Property Disc21 As String

        ''' <summary>
        ''' Each index from 1 to 21 has a group of five properties in the fixed order FJ, FI, CF,
        ''' CI, AV, which gives 105 properties in total. A value for index 12 goes only to the five
        ''' properties ending in 12.
        ''' </summary>
        Public Property FJ1 As String
        Public Property FI1 As String
        Public Property CF1 As String
        Public Property CI1 As String
        Public Property AV1 As String
        Public Property FJ2 As String
        Public Property FI2 As String
        Public Property CF2 As String
        Public Property CI2 As String
        Public Property AV2 As String
        Public Property FJ3 As String
        Public Property FI3 As String
        Public Property CF3 As String
        Public Property CI3 As String
        Public Property AV3 As String
        Public Property FJ4 As String
        Public Property FI4 As String
        Public Property CF4 As String
        Public Property CI4 As String
        Public Property AV4 As String
        Public Property FJ5 As String
        Public Property FI5 As String
        Public Property CF5 As String
        Public Property CI5 As String
        Public Property AV5 As String
        Public Property FJ6 As String
        Public Property FI6 As String
        Public Property CF6 As String
        Public Property CI6 As String
        Public Property AV6 As String
        Public Property FJ7 As String
        Public Property FI7 As String
        Public Property CF7 As String
        Public Property CI7 As String
        Public Property AV7 As String
        Public Property FJ8 As String
        Public Property FI8 As String
        Public Property CF8 As String
        Public Property CI8 As String
        Public Property AV8 As String
        Public Property FJ9 As String
        Public Property FI9 As String
        Public Property CF9 As String
        Public Property CI9 As String
        Public Property AV9 As String
        Public Property FJ10 As String
        Public Property FI10 As String
        Public Property CF10 As String
        Public Property CI10 As String
        Public Property AV10 As String
        Public Property FJ11 As String
        Public Property FI11 As String
        Public Property CF11 As String
        Public Property CI11 As String
        Public Property AV11 As String
        Public Property FJ12 As String
        Public Property FI12 As String
        Public Property CF12 As String
        Public Property CI12 As String
        Public Property AV12 As String
        Public Property FJ13 As String
        Public Property FI13 As String
        Public Property CF13 As String
        Public Property CI13 As String
        Public Property AV13 As String
        Public Property FJ14 As String
        Public Property FI14 As String
        Public Property CF14 As String
        Public Property CI14 As String
        Public Property AV14 As String
        Public Property FJ15 As String
        Public Property FI15 As String
        Public Property CF15 As String
        Public Property CI15 As String
        Public Property AV15 As String
        Public Property FJ16 As String
        Public Property FI16 As String
        Public Property CF16 As String
        Public Property CI16 As String
        Public Property AV16 As String
        Public Property FJ17 As String
        Public Property FI17 As String
        Public Property CF17 As String
        Public Property CI17 As String
        Public Property AV17 As String
        Public Property FJ18 As String
        Public Property FI18 As String
        Public Property CF18 As String
        Public Property CI18 As String
        Public Property AV18 As String
        Public Property FJ19 As String
        Public Property FI19 As String
        Public Property CF19 As String
        Public Property CI19 As String
        Public Property AV19 As String
        Public Property FJ20 As String
        Public Property FI20 As String
        Public Property CF20 As String
        Public Property CI20 As String
        Public Property AV20 As String
        Public Property FJ21 As String
        Public Property FI21 As String
        Public Property CF21 As String
        Public Property CI21 As String
        Public Property AV21 As String
        ''' <summary>
        ''' From here the row carries single values that are not tied to any index: TxtProva, Pat,
        ''' NMatricula, NProcesso and Averbamentos.
        ''' </summary>
        Public Property TxtProva As String
        Public Property Pat As String
        Public Property NMatricula As String
        Public Property NProcesso As String
        Public Property Averbamentos As String
        ''' <summary>
        ''' Al1 to Al21 complete the last numbered series and use the same 1 to 21 indices as
        ''' TipoFormacao, Disc and the five-property groups.
        ''' </summary>
        Public Property Al1 As String
        Public Property Al2 As String
        Public Property Al3 As String
        Public Property Al4 As String
        Public Property Al5 As String
        Public Property Al6 As String
        Public Property Al7 As String
        Public Property Al8 As String
        Public Property Al9 As String
        Public Property Al10 As String
        Public Property Al11 As String
        Public Property Al12 As String
        Public Property Al13 As String
        Public Property Al14 As String
        Public Property Al15 As String
        Public Property Al16 As String
        Public Property Al17 As String
        Public Property Al18 As String
        Public Property Al19 As String
        Public Property Al20 As String
        Public Property Al21 As String

    End Class

End Class
End Namespace
