' Defines, inside a Telerik report class, the plain data shapes the report reads its rows and
' figures from, all nested under Formula. Disciplina holds sixteen caption slots. Nota extends it
' with a student's number, name and annotations, plus three text values for each discipline slot
' from 1 to 16. Each of those forty-eight getters falls back to the row's valor field when its
' stored text is blank, and writes that fallback into its own field, so the first read fixes the
' result. Percentagem holds per-slot text whose TN_ getters fall back to the fixed string "0"
' instead. Nothing here computes values: setters and valor must be filled before the getters are
' read.
#Region "Imports"

Imports MilaLia.Core.Extensions

#End Region

Namespace Relatorios.Alunos
Partial Public Class EB031_ComFaltasTotaisNaPrimeiraColuna
    Inherits Telerik.Reporting.Report

#Region "Classes"

    Partial Public Class Formula

        ''' <summary>
        ''' Plain flags with no logic of their own. Like any Boolean property in VB, they start as
        ''' False until a caller assigns them.
        ''' </summary>
        Public Property EscondeDT As Boolean
        Public Property EscondeSecretario As Boolean

        ''' <summary>
        ''' Sixteen caption slots, one per discipline column. Slot n here pairs by number with FTn,
        ''' FIn and NVn in Nota and with the Discn members of Percentagem, so keep the numbering
        ''' aligned across all three classes when adding or removing a slot.
        ''' </summary>
        Public Class Disciplina
            ''' <summary>
            ''' Captions have no fallback, unlike the Nota values: an unassigned caption stays
            ''' Nothing and is returned exactly as stored.
            ''' </summary>
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
            Public Property Disc13doCabecalho As String
            Public Property Disc14doCabecalho As String
            Public Property Disc15doCabecalho As String
            Public Property Disc16doCabecalho As String
        End Class

        ''' <summary>
        ''' One student row. Because it inherits Disciplina, every row object also carries all
        ''' sixteen captions, and the header texts can be read from any row.
        ''' </summary>
        Public Class Nota : Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Every new row starts with True. Nothing in this class changes it, so it stays True
            ''' unless a caller assigns False.
            ''' </summary>
            Public Property EscondeColunas As Boolean = True

            ''' <summary>
            ''' Backing stores for the forty-eight slot values, three per discipline slot, all
            ''' starting as Nothing. Whether Nothing counts as blank is decided by the imported
            ''' NullOrWhiteSpace extension, which every getter below uses as its only test.
            ''' </summary>
            Private _FT1 As String
            Private _FI1 As String
            Private _NV1 As String
            Private _FT2 As String
            Private _FI2 As String
            Private _NV2 As String
            Private _FT3 As String
            Private _FI3 As String
            Private _NV3 As String
            Private _FT4 As String
            Private _FI4 As String
            Private _NV4 As String
            Private _FT5 As String
            Private _FI5 As String
            Private _NV5 As String
            Private _FT6 As String
            Private _FI6 As String
            Private _NV6 As String
            Private _FT7 As String
            Private _FI7 As String
            Private _NV7 As String
            Private _FT8 As String
            Private _FI8 As String
            Private _NV8 As String
            Private _FT9 As String
            Private _FI9 As String
            Private _NV9 As String
            Private _FT10 As String
            Private _FI10 As String
            Private _NV10 As String
            Private _FT11 As String
            Private _FI11 As String
            Private _NV11 As String
            Private _FT12 As String
            Private _FI12 As String
            Private _NV12 As String
            Private _FT13 As String
            Private _FI13 As String
            Private _NV13 As String
            Private _FT14 As String
            Private _FI14 As String
            Private _NV14 As String
            Private _FT15 As String
            Private _FI15 As String
            Private _NV15 As String
            Private _FT16 As String
            Private _FI16 As String
            Private _NV16 As String

            ''' <summary>
            ''' Slot 1 holds the values for the discipline whose caption sits in Disc1doCabecalho,
            ''' following the shared slot numbering.
            ''' </summary>
            Public Property FT1 As String
                Get
                    ' The getter both tests and mutates. When NullOrWhiteSpace holds for _FT1, it
                    ' copies valor into _FT1 and then returns it. Example: valor is "x" and FT1
                    ' was never set, so the first read returns "x". If valor later becomes "y",
                    ' FT1 still returns "x", because _FT1 now holds "x". Set valor before the
                    ' first read, or reads lock in the old placeholder.
                    If _FT1.NullOrWhiteSpace Then _FT1 = valor
                    Return _FT1
                End Get
                Set(ByVal value As String)
                    ' The value is stored as given. Assigning whitespace only hides it until the
                    ' next read: once NullOrWhiteSpace reports it as blank, the getter replaces it
                    ' with valor. For example, setting "  " and then reading returns the current
                    ' valor.
                    _FT1 = value
                End Set
            End Property

            Public Property FI1 As String
                Get
                    ' This uses the same fallback as FT1 but on its own field. FT1, FI1 and NV1 of
                    ' one row can therefore lock in different placeholders if valor changes
                    ' between their first reads.
                    If _FI1.NullOrWhiteSpace Then _FI1 = valor
                    Return _FI1
                End Get
                Set(ByVal value As String)
                    _FI1 = value
                End Set
            End Property

            Public Property NV1 As String
                Get
                    ' Example: NV1 set to "14" returns "14" untouched and valor plays no part.
                    ' Only a blank stored value triggers the copy.
                    If _NV1.NullOrWhiteSpace Then _NV1 = valor
                    Return _NV1
                End Get
                Set(ByVal value As String)
                    _NV1 = value
                End Set
            End Property

            Public Property FT2 As String
                Get
                    ' Slot 2 repeats the slot 1 pattern. The only link between slots is the valor
                    ' field, shared by all forty-eight getters of the row.
                    If _FT2.NullOrWhiteSpace Then _FT2 = valor
                    Return _FT2
                End Get
                Set(ByVal value As String)
                    _FT2 = value
                End Set
            End Property

            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace Then _FI2 = valor
                    Return _FI2
                End Get
                Set(ByVal value As String)
                    _FI2 = value
                End Set
            End Property

            Public Property NV2 As String
                Get
                    If _NV2.NullOrWhiteSpace Then _NV2 = valor
                    Return _NV2
                End Get
                Set(ByVal value As String)
                    _NV2 = value
                End Set
            End Property

            Public Property FT3 As String
                Get
                    ' When valor is itself blank, the copy changes nothing visible and every later
                    ' read repeats the test. The property keeps following valor until a non-blank
                    ' value is stored in _FT3, either by the setter or by copying a non-blank
                    ' valor.
                    If _FT3.NullOrWhiteSpace Then _FT3 = valor
                    Return _FT3
                End Get
                Set(ByVal value As String)
                    _FT3 = value
                End Set
            End Property

            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace Then _FI3 = valor
                    Return _FI3
                End Get
                Set(ByVal value As String)
                    _FI3 = value
                End Set
            End Property

            Public Property NV3 As String
                Get
                    If _NV3.NullOrWhiteSpace Then _NV3 = valor
                    Return _NV3
                End Get
                Set(ByVal value As String)
                    _NV3 = value
                End Set
            End Property

            Public Property FT4 As String
                Get
                    ' Any read performs the copy, including a debugger watch or serialisation of
                    ' the row. Inspecting FT4 while valor is still unset can therefore lock in
                    ' that unset value before the real placeholder arrives.
                    If _FT4.NullOrWhiteSpace Then _FT4 = valor
                    Return _FT4
                End Get
                Set(ByVal value As String)
                    _FT4 = value
                End Set
            End Property

            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace Then _FI4 = valor
                    Return _FI4
                End Get
                Set(ByVal value As String)
                    _FI4 = value
                End Set
            End Property

            Public Property NV4 As String
                Get
                    If _NV4.NullOrWhiteSpace Then _NV4 = valor
                    Return _NV4
                End Get
                Set(ByVal value As String)
                    _NV4 = value
                End Set
            End Property

            Public Property FT5 As String
                Get
                    ' Slot 5 pairs with Disc5doCabecalho. Its three values fall back
                    ' independently, so FT5 may show a stored value while FI5 and NV5 show valor.
                    If _FT5.NullOrWhiteSpace Then _FT5 = valor
                    Return _FT5
                End Get
                Set(ByVal value As String)
                    _FT5 = value
                End Set
            End Property

            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return _FI5
                End Get
                Set(ByVal value As String)
                    _FI5 = value
                End Set
            End Property

            Public Property NV5 As String
                Get
                    If _NV5.NullOrWhiteSpace Then _NV5 = valor
                    Return _NV5
                End Get
                Set(ByVal value As String)
                    _NV5 = value
                End Set
            End Property

            Public Property FT6 As String
                Get
                    ' For slot 6, only _FT6 is written here. Reading FT6 never touches FI6, NV6 or
                    ' any other slot's field.
                    If _FT6.NullOrWhiteSpace Then _FT6 = valor
                    Return _FT6
                End Get
                Set(ByVal value As String)
                    _FT6 = value
                End Set
            End Property

            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(ByVal value As String)
                    _FI6 = value
                End Set
            End Property

            Public Property NV6 As String
                Get
                    If _NV6.NullOrWhiteSpace Then _NV6 = valor
                    Return _NV6
                End Get
                Set(ByVal value As String)
                    _NV6 = value
                End Set
            End Property

            Public Property FT7 As String
                Get
                    ' Slot 7 follows the same read-then-store rule. After a first read with a
                    ' non-blank valor, clearing valor no longer affects FT7.
                    If _FT7.NullOrWhiteSpace Then _FT7 = valor
                    Return _FT7
                End Get
                Set(ByVal value As String)
                    _FT7 = value
                End Set
            End Property

            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(ByVal value As String)
                    _FI7 = value
                End Set
            End Property

            Public Property NV7 As String
                Get
                    If _NV7.NullOrWhiteSpace Then _NV7 = valor
                    Return _NV7
                End Get
                Set(ByVal value As String)
                    _NV7 = value
                End Set
            End Property

            Public Property FT8 As String
                Get
                    ' Slot 8 pairs with Disc8doCabecalho. Assigning a fresh non-blank value
                    ' through the setter always overrides a placeholder copied in earlier, because
                    ' the getter returns the stored text whenever it is not blank.
                    If _FT8.NullOrWhiteSpace Then _FT8 = valor
                    Return _FT8
                End Get
                Set(ByVal value As String)
                    _FT8 = value
                End Set
            End Property

            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(ByVal value As String)
                    _FI8 = value
                End Set
            End Property

            Public Property NV8 As String
                Get
                    If _NV8.NullOrWhiteSpace Then _NV8 = valor
                    Return _NV8
                End Get
                Set(ByVal value As String)
                    _NV8 = value
                End Set
            End Property

            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace Then _FT9 = valor
                    Return _FT9
                End Get
                Set(ByVal value As String)
                    _FT9 = value
                End Set
            End Property

            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(ByVal value As String)
                    _FI9 = value
                End Set
            End Property

            Public Property NV9 As String
                Get
                    If _NV9.NullOrWhiteSpace Then _NV9 = valor
                    Return _NV9
                End Get
                Set(ByVal value As String)
                    _NV9 = value
                End Set
            End Property

            Public Property FT10 As String
                Get
                    ' Slot 10 belongs to the second half of the sixteen slots but behaves exactly
                    ' like slot 1. Numbering matters only for matching the caption and Percentagem
                    ' members of the same number.
                    If _FT10.NullOrWhiteSpace Then _FT10 = valor
                    Return _FT10
                End Get
                Set(ByVal value As String)
                    _FT10 = value
                End Set
            End Property

            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(ByVal value As String)
                    _FI10 = value
                End Set
            End Property

            Public Property NV10 As String
                Get
                    If _NV10.NullOrWhiteSpace Then _NV10 = valor
                    Return _NV10
                End Get
                Set(ByVal value As String)
                    _NV10 = value
                End Set
            End Property

            Public Property FT11 As String
                Get
                    ' Slot 11: an unset FT11 and an FT11 explicitly set to the same text as valor
                    ' read identically. The getter gives no way to tell a placeholder from a real
                    ' value.
                    If _FT11.NullOrWhiteSpace Then _FT11 = valor
                    Return _FT11
                End Get
                Set(ByVal value As String)
                    _FT11 = value
                End Set
            End Property

            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(ByVal value As String)
                    _FI11 = value
                End Set
            End Property

            Public Property NV11 As String
                Get
                    If _NV11.NullOrWhiteSpace Then _NV11 = valor
                    Return _NV11
                End Get
                Set(ByVal value As String)
                    _NV11 = value
                End Set
            End Property


            ''' <summary>
            ''' Slot 12 pairs with Disc12doCabecalho and keeps the fallback, storing valor on the
            ''' first blank read.
            ''' </summary>
            Public Property FT12 As String
                Get
                    If _FT12.NullOrWhiteSpace Then _FT12 = valor
                    Return _FT12
                End Get
                Set(ByVal value As String)
                    _FT12 = value
                End Set
            End Property

            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(ByVal value As String)
                    _FI12 = value
                End Set
            End Property

            Public Property NV12 As String
                Get
                    If _NV12.NullOrWhiteSpace Then _NV12 = valor
                    Return _NV12
                End Get
                Set(ByVal value As String)
                    _NV12 = value
                End Set
            End Property

            Public Property FT13 As String
                Get
                    ' Slot 13 uses the same pattern. Example: valor "x", FT13 set to "" and then
                    ' read gives "x", provided NullOrWhiteSpace counts an empty string as blank.
                    If _FT13.NullOrWhiteSpace Then _FT13 = valor
                    Return _FT13
                End Get
                Set(ByVal value As String)
                    _FT13 = value
                End Set
            End Property

            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return _FI13
                End Get
                Set(ByVal value As String)
                    _FI13 = value
                End Set
            End Property

            Public Property NV13 As String
                Get
                    If _NV13.NullOrWhiteSpace Then _NV13 = valor
                    Return _NV13
                End Get
                Set(ByVal value As String)
                    _NV13 = value
                End Set
            End Property

            Public Property FT14 As String
                Get
                    ' Slot 14 follows the same rule. Each getter reads valor only at the moment of
                    ' a blank read, never at construction.
                    If _FT14.NullOrWhiteSpace Then _FT14 = valor
                    Return _FT14
                End Get
                Set(ByVal value As String)
                    _FT14 = value
                End Set
            End Property

            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return _FI14
                End Get
                Set(ByVal value As String)
                    _FI14 = value
                End Set
            End Property

            Public Property NV14 As String
                Get
                    If _NV14.NullOrWhiteSpace Then _NV14 = valor
                    Return _NV14
                End Get
                Set(ByVal value As String)
                    _NV14 = value
                End Set
            End Property

            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace Then _FT15 = valor
                    Return _FT15
                End Get
                Set(ByVal value As String)
                    _FT15 = value
                End Set
            End Property

            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return _FI15
                End Get
                Set(ByVal value As String)
                    _FI15 = value
                End Set
            End Property

            Public Property NV15 As String
                Get
                    If _NV15.NullOrWhiteSpace Then _NV15 = valor
                    Return _NV15
                End Get
                Set(ByVal value As String)
                    _NV15 = value
                End Set
            End Property

            ''' <summary>
            ''' Slot 16 is the last slot and pairs with Disc16doCabecalho. Adding a seventeenth slot
            ''' would need a new caption in Disciplina, three fields and three getters here, and
            ''' matching Percentagem members.
            ''' </summary>
            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace Then _FT16 = valor
                    Return _FT16
                End Get
                Set(ByVal value As String)
                    _FT16 = value
                End Set
            End Property

            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return _FI16
                End Get
                Set(ByVal value As String)
                    _FI16 = value
                End Set
            End Property

            Public Property NV16 As String
                Get
                    If _NV16.NullOrWhiteSpace Then _NV16 = valor
                    Return _NV16
                End Get
                Set(ByVal value As String)
                    _NV16 = value
                End Set
            End Property

            ''' <summary>
            ''' These are plain auto-properties with no fallback. Averbamentos, Num_Matricula and
            ''' Nome return exactly what was assigned, and valor never fills them.
            ''' </summary>
            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String
        End Class

        Partial Public Class Percentagem
            ''' <summary>
            ''' These are four groups of sixteen text stores, one field per discipline slot in each
            ''' group. The _TN_ group sits behind getters that default blank text to "0".
            ''' </summary>
            Private _TN_Disc1 As String
            Private _TN_Disc2 As String
            Private _TN_Disc3 As String
            Private _TN_Disc4 As String
            Private _TN_Disc5 As String
            Private _TN_Disc6 As String
            Private _TN_Disc7 As String
            Private _TN_Disc8 As String
            Private _TN_Disc9 As String
            Private _TN_Disc10 As String
            Private _TN_Disc11 As String
            Private _TN_Disc12 As String
            Private _TN_Disc13 As String
            Private _TN_Disc14 As String
            Private _TN_Disc15 As String
            Private _TN_Disc16 As String

            ''' <summary>
            ''' Slot numbers here match those of the _TN_ group and of the Disciplina captions.
            ''' </summary>
            Private _PN_Disc1 As String
            Private _PN_Disc2 As String
            Private _PN_Disc3 As String
            Private _PN_Disc4 As String
            Private _PN_Disc5 As String
            Private _PN_Disc6 As String
            Private _PN_Disc7 As String
            Private _PN_Disc8 As String
            Private _PN_Disc9 As String
            Private _PN_Disc10 As String
            Private _PN_Disc11 As String
            Private _PN_Disc12 As String
            Private _PN_Disc13 As String
            Private _PN_Disc14 As String
            Private _PN_Disc15 As String
            Private _PN_Disc16 As String

            ''' <summary>
            ''' Same sixteen-slot numbering as the groups above.
            ''' </summary>
            Private _TP_Disc1 As String
            Private _TP_Disc2 As String
            Private _TP_Disc3 As String
            Private _TP_Disc4 As String
            Private _TP_Disc5 As String
            Private _TP_Disc6 As String
            Private _TP_Disc7 As String
            Private _TP_Disc8 As String
            Private _TP_Disc9 As String
            Private _TP_Disc10 As String
            Private _TP_Disc11 As String
            Private _TP_Disc12 As String
            Private _TP_Disc13 As String
            Private _TP_Disc14 As String
            Private _TP_Disc15 As String
            Private _TP_Disc16 As String

            ''' <summary>
            ''' Same sixteen-slot numbering as the groups above.
            ''' </summary>
            Private _PP_Disc1 As String
            Private _PP_Disc2 As String
            Private _PP_Disc3 As String
            Private _PP_Disc4 As String
            Private _PP_Disc5 As String
            Private _PP_Disc6 As String
            Private _PP_Disc7 As String
            Private _PP_Disc8 As String
            Private _PP_Disc9 As String
            Private _PP_Disc10 As String
            Private _PP_Disc11 As String
            Private _PP_Disc12 As String
            Private _PP_Disc13 As String
            Private _PP_Disc14 As String
            Private _PP_Disc15 As String
            Private _PP_Disc16 As String

            Public Property TN_Disc1 As String
                Get
                    ' Blank text becomes the literal "0" and is stored, so this property never
                    ' returns blank text once read. Examples: never assigned gives "0"; assigned
                    ' "7" gives "7"; assigned " " gives "0" on the next read. Unlike Nota, there
                    ' is no per-object placeholder, and the default is fixed.
                    If _TN_Disc1.NullOrWhiteSpace Then _TN_Disc1 = "0"
                    Return _TN_Disc1
                End Get
                Set(ByVal value As String)
                    ' The setter stores the text as given, with no numeric check. An assigned
                    ' "abc" comes back as "abc".
                    _TN_Disc1 = value
                End Set
            End Property

            Public Property TN_Disc2 As String
                Get
                    ' Slot 2 uses the same "0" fallback. Each TN_ slot defaults on its own field
                    ' only.
                    If _TN_Disc2.NullOrWhiteSpace Then _TN_Disc2 = "0"
                    Return _TN_Disc2
                End Get
                Set(ByVal value As String)
                    _TN_Disc2 = value
                End Set
            End Property

            Public Property TN_Disc3 As String
                Get
                    If _TN_Disc3.NullOrWhiteSpace Then _TN_Disc3 = "0"
                    Return _TN_Disc3
                End Get
                Set(ByVal value As String)
                    _TN_Disc3 = value
                End Set
            End Property

            Public Property TN_Disc4 As String
                Get
                    If _TN_Disc4.NullOrWhiteSpace Then _TN_Disc4 = "0"
                    Return _TN_Disc4
                End Get
                Set(ByVal value As String)
                    _TN_Disc4 = value
                End Set
            End Property

            Public Property TN_Disc5 As String
                Get
                    If _TN_Disc5.NullOrWhiteSpace Then _TN_Disc5 = "0"
                    Return _TN_Disc5
                End Get
                Set(ByVal value As String)
                    _TN_Disc5 = value
                End Set
            End Property

            Public Property TN_Disc6 As String
                Get
                    ' Slot 6 follows the same rule. The stored "0" stays after the first read, so
                    ' a later getter call does not repeat the test.
                    If _TN_Disc6.NullOrWhiteSpace Then _TN_Disc6 = "0"
                    Return _TN_Disc6
                End Get
                Set(ByVal value As String)
                    _TN_Disc6 = value
                End Set
            End Property

            Public Property TN_Disc7 As String
                Get
                    If _TN_Disc7.NullOrWhiteSpace Then _TN_Disc7 = "0"
                    Return _TN_Disc7
                End Get
                Set(ByVal value As String)
                    _TN_Disc7 = value
                End Set
            End Property

            Public Property TN_Disc8 As String
                Get
                    If _TN_Disc8.NullOrWhiteSpace Then _TN_Disc8 = "0"
                    Return _TN_Disc8
                End Get
                Set(ByVal value As String)
                    _TN_Disc8 = value
                End Set
            End Property

            Public Property TN_Disc9 As String
                Get
                    If _TN_Disc9.NullOrWhiteSpace Then _TN_Disc9 = "0"
                    Return _TN_Disc9
                End Get
                Set(ByVal value As String)
                    _TN_Disc9 = value
                End Set
            End Property

            Public Property TN_Disc10 As String
                Get
                    ' Slot 10 keeps the "0" default. Values stay strings, and any arithmetic on
                    ' them has to convert the text.
                    If _TN_Disc10.NullOrWhiteSpace Then _TN_Disc10 = "0"
                    Return _TN_Disc10
                End Get
                Set(ByVal value As String)
                    _TN_Disc10 = value
                End Set
            End Property

            Public Property TN_Disc11 As String
                Get
                    If _TN_Disc11.NullOrWhiteSpace Then _TN_Disc11 = "0"
                    Return _TN_Disc11
                End Get
                Set(ByVal value As String)
                    _TN_Disc11 = value
                End Set
            End Property

            Public Property TN_Disc12 As String
                Get
                    If _TN_Disc12.NullOrWhiteSpace Then _TN_Disc12 = "0"
                    Return _TN_Disc12
                End Get
                Set(ByVal value As String)
                    _TN_Disc12 = value
                End Set
            End Property

            Public Property TN_Disc13 As String
                Get
                    ' Slot 13 keeps the "0" default. An unassigned slot still reads as the
                    ' numeric-looking string "0" rather than blank text.
                    If _TN_Disc13.NullOrWhiteSpace Then _TN_Disc13 = "0"
                    Return _TN_Disc13
                End Get
                Set(ByVal value As String)
                    _TN_Disc13 = value
                End Set
            End Property
        End Class

    End Class

#End Region

End Class
End Namespace
