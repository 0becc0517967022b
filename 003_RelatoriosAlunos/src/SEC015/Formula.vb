' Holds the data for one report: free-text header properties, a handful of Boolean switches, and a
' list of Nota rows. Each Nota carries 27 numbered slots, where slot n groups TipoFormacao n and
' Disc n with the five strings FJn, FIn, CFn, CIn and AVn. Beyond two read-only flags, the class
' has no logic of its own. Those flags scan the Nota list for a Disc10 or Disc19 that the imported
' NullOrEmpty extension does not report as empty. Every value is kept as String, so nothing here
' parses, validates or cross-checks the data.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.SEC015
  Public Class Formula

#Region "Propriedades"

    ''' <summary>
    ''' Notas starts as an empty list rather than Nothing, so both computed flags work on a fresh
    ''' object. If Nothing is assigned here, reading either flag throws a NullReferenceException,
    ''' because Exists is called on the list directly.
    ''' </summary>
    Public Property Notas As New List(Of Nota)
    ''' <summary>
    ''' Like the Esconde flags further down, this is a plain Boolean that starts as False. Nothing
    ''' in this class reads it or ties it to any other property.
    ''' </summary>
    Public Property ComSombreado As Boolean
    Public Property NomeCurso As String
    Public Property AnoLetivo As String
    Public Property Nome As String
    Public Property NomeEscola As String
    Public Property Ano As String
    Public Property Periodo As String
    Public Property Turma As String

    ''' <summary>
    ''' The value is computed afresh on every read, so it follows whatever Notas holds at that
    ''' moment. Nothing is cached. For example, with three Notas where only the second has Disc10
    ''' filled, the result is True. If that Disc10 is later cleared, the next read gives False.
    ''' </summary>
    Public Readonly Property Maisde9Disciplinas As Boolean
      Get
        ' Exists stops at the first Nota that matches, so later rows are not examined. A Nothing
        ' element placed in Notas before any match makes the lambda dereference Nothing and throw.
        Return Notas.Exists(Function(x) Not x.Disc10.NullOrEmpty)
      End Get
    End Property

    ''' <summary>
    ''' Only Disc19 is examined: a Nota whose Disc19 is filled gives True here, whatever Disc20
    ''' holds. Like Maisde9Disciplinas, one matching Nota is enough, and an empty list gives
    ''' False.
    ''' </summary>
    Public Readonly Property Maisde18Disciplinas As Boolean
      Get
        ' This flag is independent of Maisde9Disciplinas, and the class does not keep the two
        ' consistent. For example, a single Nota with Disc19 filled but Disc10 empty makes this
        ' property True while Maisde9Disciplinas stays False.
        Return Notas.Exists(Function(x) Not x.Disc19.NullOrEmpty)
      End Get
    End Property

    ''' <summary>
    ''' These header strings start as Nothing. They are stored exactly as assigned, with no trimming
    ''' or defaulting in this class.
    ''' </summary>
    Public Property Legenda As String
    Public Property Escola As String
    Public Property TituloSecretario As String
    Public Property TituloDocente As String
    Public Property OrgaoGestao As String
    Public Property DTNome As String
    Public Property NomeOrgaoGestao As String
    Public Property Secretario As String


    ''' <summary>
    ''' The four Esconde switches are independent Booleans that default to False. An object built
    ''' without setting them has every one of them False.
    ''' </summary>
    Public Property Escondedata As Boolean
    Public Property EscondeDT As Boolean
    Public Property EscondeDiretor As Boolean
    Public Property EscondeSecretario As Boolean

#End Region

#Region "Nota"

    ''' <summary>
    ''' A Nota is one row of the report. Its numbered properties are linked only by sharing the same
    ''' number: TipoFormacao5, Disc5 and FJ5 through AV5 belong together. Nothing in the class
    ''' checks that a filled Disc has matching values in its other slot properties.
    ''' </summary>
    Public Class Nota
      Public Property Nome As String

      ''' <summary>
      ''' There are 27 TipoFormacao properties, numbered to match the 27 Disc properties and the 27
      ''' groups of FJ, FI, CF, CI and AV below. A slot left unset stays Nothing.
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
      Public Property TipoFormacao22 As String
      Public Property TipoFormacao23 As String
      Public Property TipoFormacao24 As String
      Public Property TipoFormacao25 As String
      Public Property TipoFormacao26 As String
      Public Property TipoFormacao27 As String

      ''' <summary>
      ''' Disc10 and Disc19 also drive the column flags on the outer class, so leaving them unfilled
      ''' changes the layout of the whole report and not just this row.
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
      Public Property Disc22 As String
      Public Property Disc23 As String
      Public Property Disc24 As String
      Public Property Disc25 As String
      Public Property Disc26 As String
      Public Property Disc27 As String

      ''' <summary>
      ''' Each slot from 1 to 27 repeats the same five properties in the same order: FJ, FI, CF, CI,
      ''' AV. Because they are Strings, numeric content is kept as text. An empty string and Nothing
      ''' are both possible and are not told apart here.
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

      Public Property FJ22 As String
      Public Property FI22 As String
      Public Property CF22 As String
      Public Property CI22 As String
      Public Property AV22 As String

      Public Property FJ23 As String
      Public Property FI23 As String
      Public Property CF23 As String
      Public Property CI23 As String
      Public Property AV23 As String

      Public Property FJ24 As String
      Public Property FI24 As String
      Public Property CF24 As String
      Public Property CI24 As String
      Public Property AV24 As String

      Public Property FJ25 As String
      Public Property FI25 As String
      Public Property CF25 As String
      Public Property CI25 As String
      Public Property AV25 As String

      Public Property FJ26 As String
      Public Property FI26 As String
      Public Property CF26 As String
      Public Property CI26 As String
      Public Property AV26 As String

      ''' <summary>
      ''' Slot 27 is the highest slot. Reading or setting a 28th slot would mean adding properties
      ''' to this class, since there is no indexed access to the slots.
      ''' </summary>
      Public Property FJ27 As String
      Public Property FI27 As String
      Public Property CF27 As String
      Public Property CI27 As String
      Public Property AV27 As String

      ''' <summary>
      ''' These per-row strings sit outside the numbered slots and are not counted by either flag on
      ''' the outer class. This row's Nome is separate from the outer Formula.Nome, and the two are
      ''' not kept in step.
      ''' </summary>
      Public Property TxtProva As String
      Public Property Pat As String
      Public Property NMatricula As String
      Public Property NProcesso As String
      Public Property Averbamentos As String

    End Class

#End Region

  End Class

End Namespace
