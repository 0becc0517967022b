' Holds plain data: header text and display flags on the outer class, plus a list of Nota rows,
' each a flat set of string slots numbered 1 to 21. The class does no loading or formatting
' itself. A caller fills the properties and adds rows, and the two read-only properties then scan
' those rows to tell whether any row uses the eighth or the fifteenth Disc slot. Both checks call
' the NullOrEmpty extension from the imported namespace, which is why this Imports line is needed.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Public Class Formula

#Region " Propriedades "

    ''' <summary>
    ''' Starts as an empty list, so both computed properties return False until rows are added.
    ''' Assigning Nothing here makes them throw when read, because Exists is called on the list
    ''' directly.
    ''' </summary>
    Public Property Notas As New List(Of Nota)()
    ''' <summary>
    ''' Starts False. Like the four Esconde flags below, it stays False unless the caller sets it,
    ''' since nothing in this class changes any property after construction.
    ''' </summary>
    Public Property ComSombreado As Boolean = False
    Public Property NomeCurso As String
    Public Property AnoLetivo As String
    Public Property Ano As String
    Public Property Periodo As String
    Public Property Turma As String
    Public Property Legenda As String
    Public Property TituloSecretario As String
    Public Property TituloDocente As String
    Public Property OrgaoGestao As String
    Public Property DT As String
    Public Property Nome As String
    Public Property NomeEscola As String
    Public Property NomeOrgaoGestao As String
    Public Property Secretario As String
    Public Property Escondedata As Boolean = False
    Public Property EscondeDT As Boolean = False
    Public Property EscondeDiretor As Boolean = False
    Public Property EscondeSecretario As Boolean = False

#End Region

#Region " Propriedades Calculadas "

    ''' <summary>
    ''' True as soon as any row has a non-empty Disc8. For example, three rows where only the second
    ''' has Disc8 set give True, and an empty list gives False. Only Disc8 is checked, so a row that
    ''' fills Disc9 while leaving Disc8 empty does not count.
    ''' </summary>
    Public ReadOnly Property Maisde7Disciplinas As Boolean
        Get
            ' Exists stops at the first matching row, so later rows are not visited once one is
            ' found.
            Return Notas.Exists(Function(x) Not x.Disc8.NullOrEmpty)
        End Get
    End Property

    ''' <summary>
    ''' Checks Disc15 alone and is independent of Maisde7Disciplinas. A row with Disc15 filled but
    ''' Disc8 empty makes this True while the other stays False. True here implies True there only
    ''' when every row fills its Disc slots from 1 upward without gaps.
    ''' </summary>
    Public ReadOnly Property Maisde14Disciplinas As Boolean
        Get
            Return Notas.Exists(Function(x) Not x.Disc15.NullOrEmpty)
        End Get
    End Property

#End Region

    ''' <summary>
    ''' One row of the list. It has a Nome, then several families of 21 numbered string slots, a few
    ''' single fields, and a final family of 21. Every property is an auto-property with no default
    ''' and no validation, so unset slots hold Nothing and values are kept exactly as assigned.
    ''' </summary>
    Public Class Nota

#Region " Propriedades "

        Public Property Nome As String
        ''' <summary>
        ''' TipoFormacao1 to TipoFormacao21 use the same 1 to 21 numbering as the Disc, grouped and
        ''' Al families. Nothing in this file reads them.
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
        ''' Disc1 to Disc21 are the only row fields the outer class reads. Whether Disc8 and Disc15
        ''' are empty decides the two computed flags, so renaming or retyping those two slots breaks
        ''' them.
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
        ''' From here the fields repeat in groups of five (FJ, FI, CF, CI, AV) sharing one numeric
        ''' suffix, for suffixes 1 through 21, giving 105 properties. None of them is read or
        ''' converted in this file.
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
        ''' These five single-valued fields sit between the numbered families and are likewise
        ''' stored without checks.
        ''' </summary>
        Public Property TxtProva As String
        Public Property Pat As String
        Public Property NMatricula As String
        Public Property NProcesso As String
        Public Property Averbamentos As String
        ''' <summary>
        ''' Al1 to Al21 form the last family of 21 numbered slots. Like every other Nota property,
        ''' they start as Nothing and are not inspected by the computed properties.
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

#End Region

    End Class

End Class
End Namespace
