Imports Relatorios.Alunos.EB031_EX_PautaFinal.Formula
Imports MilaLia.Core.Extensions
Imports System

Namespace Relatorios.Alunos
Partial Public Class EB031_EX_PautaFinal
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' EX15 reads through to valor whenever its own stored text is blank, as judged by
            ''' NullOrWhiteSpace, so a row with nothing in this column shows the report's
            ''' placeholder instead of an empty cell. The fallback is copied into the backing field
            ''' on that read, so the getter fills the column lazily rather than whoever builds the
            ''' row.
            ''' </summary>
            Public Property EX15 As String
                Get
                    ' The test runs on every read, not once. If valor is itself blank at that
                    ' moment, the field is overwritten with that blank value and the next read
                    ' tests again, so the placeholder can still take effect later once valor has
                    ' been given text.
                    If (_EX15.NullOrWhiteSpace) Then
                        ' Worked case: with _EX15 holding Nothing and valor holding "-", the first
                        ' read stores "-" and returns it. If valor is then changed to "n/a", later
                        ' reads still return "-" because the field is no longer blank, so valor
                        ' has to hold the wanted placeholder before the row is first read.
                        _EX15 = valor
                    End If
                    Return _EX15
                End Get
                Set(value As String)
                    ' The setter stores whatever it is given, Nothing included, without any check.
                    ' A blank assigned here does not stay blank for long, because the next read
                    ' replaces it with valor, so assigning an empty string is not a way to force
                    ' an empty cell in this column.
                    _EX15 = value
                End Set
            End Property

            ''' <summary>
            ''' N16 follows the same read-through rule as EX15 against the same valor, so the three
            ''' fallback columns of a row share one placeholder. Changing valor between reads of
            ''' different columns can leave them showing different placeholders, because each column
            ''' keeps whatever it copied on its own first blank read.
            ''' </summary>
            Public Property N16 As String
                Get
                    ' Because the getter writes to _N16, merely reading the property, for instance
                    ' from a report binding or a debugger watch, changes the object's stored
                    ' state; code that later checks the field for blank will no longer see the
                    ' original blank.
                    If (_N16.NullOrWhiteSpace) Then
                        _N16 = valor
                    End If
                    Return _N16
                End Get
                Set(value As String)
                    ' Example: setting N16 to "14" keeps "14" on every read, since only blanks are
                    ' replaced. Setting it to Nothing and then reading with valor at "-" yields
                    ' "-", and "-" is what the field holds from then on.
                    _N16 = value
                End Set
            End Property
            ''' <summary>
            ''' EX16 has the same placeholder fallback as EX15 and N16. A new column that should
            ''' show the placeholder when blank needs this getter pattern with its own backing
            ''' field, since plain auto-properties such as EX below never consult valor.
            ''' </summary>
            Public Property EX16 As String
                Get
                    ' The check is made against the stored field, not against the value returned,
                    ' so a placeholder already written here is treated as real data on every later
                    ' read and is never refreshed from valor again.
                    If (_EX16.NullOrWhiteSpace) Then
                        _EX16 = valor
                    End If
                    Return _EX16
                End Get
                Set(value As String)
                    ' No trimming or formatting happens on the way in, so the text reaches the
                    ' report exactly as assigned unless it is blank at the time of a read.
                    _EX16 = value
                End Set
            End Property
            ''' <summary>
            ''' EX, Averbamentos, Num_Matricula and Nome are plain auto-properties: they return
            ''' exactly what was assigned, Nothing included, and never fall back to valor, so a
            ''' blank here reaches the report as a blank rather than as the placeholder.
            ''' </summary>
            Public Property EX As String

            Public Property Averbamentos As String
            ''' <summary>
            ''' Num_Matricula is held as text like the other columns, so leading zeros or non-digit
            ''' characters put into it are returned unchanged and no numeric conversion can fail
            ''' here.
            ''' </summary>
            Public Property Num_Matricula As String
            ''' <summary>
            ''' Nome has no default at all; a row built without a name returns Nothing for it, which
            ''' the report then has to handle on its own.
            ''' </summary>
            Public Property Nome As String
        End Class

        ''' <summary>
        ''' Nivel holds one text value for each of sixteen numbered columns plus Niveis. Unlike
        ''' Nota, each blank column defaults to the literal "0" rather than to a placeholder held in
        ''' a field, so its defaults do not depend on any setup order and every new instance reads
        ''' the same way.
        ''' </summary>
        Public Class Nivel
            Inherits Disciplina

            ''' <summary>
            ''' The sixteen backing fields start as Nothing; each holds a real value only after a
            ''' setter call or after the first read of the matching property stores "0" in it.
            ''' </summary>
            Private _Disc1 As String
            Private _Disc2 As String
            Private _Disc3 As String
            Private _Disc4 As String
            Private _Disc5 As String
            Private _Disc6 As String
            Private _Disc7 As String
            Private _Disc8 As String
            Private _Disc9 As String
            Private _Disc10 As String
            Private _Disc11 As String
            Private _Disc12 As String
            Private _Disc13 As String
            Private _Disc14 As String
            Private _Disc15 As String
            Private _Disc16 As String

            ''' <summary>
            ''' Disc1 through Disc16 all follow one pattern: a blank stored value reads as "0", and
            ''' that "0" is written back into the field. The value stays a string, so consumers that
            ''' add or compare these columns must parse it; "0" parses to zero, whereas a blank
            ''' would not parse.
            ''' </summary>
            Public Property Disc1 As String
                Get
                    ' Example: a new Nivel with nothing assigned returns "0" for Disc1, and _Disc1
                    ' holds "0" afterwards. Assigning "3" later replaces it, and assigning Nothing
                    ' later makes the next read return "0" again.
                    If (_Disc1.NullOrWhiteSpace) Then
                        _Disc1 = "0"
                    End If
                    Return _Disc1
                End Get
                Set(value As String)
                    ' The setter does not check that the text is numeric; "abc" is stored and
                    ' returned unchanged, because the fallback only replaces blanks and never
                    ' validates content.
                    _Disc1 = value
                End Set
            End Property
            Public Property Disc2 As String
                Get
                    If (_Disc2.NullOrWhiteSpace) Then
                        _Disc2 = "0"
                    End If
                    Return _Disc2
                End Get
                Set(value As String)
                    _Disc2 = value
                End Set
            End Property
            ''' <summary>
            ''' The numbered properties are independent: reading Disc3 fills only _Disc3, so a
            ''' column that is never read keeps Nothing in its field even though every read of it
            ''' would give "0".
            ''' </summary>
            Public Property Disc3 As String
                Get
                    If (_Disc3.NullOrWhiteSpace) Then
                        _Disc3 = "0"
                    End If
                    Return _Disc3
                End Get
                Set(value As String)
                    _Disc3 = value
                End Set
            End Property
            Public Property Disc4 As String
                Get
                    If (_Disc4.NullOrWhiteSpace) Then
                        _Disc4 = "0"
                    End If
                    Return _Disc4
                End Get
                Set(value As String)
                    _Disc4 = value
                End Set
            End Property
            ''' <summary>
            ''' Disc5 is written out in full like its neighbours rather than through an indexer or
            ''' array, so the column number in the name is the only link between a property and its
            ''' column; renaming one breaks any binding that refers to it by name.
            ''' </summary>
            Public Property Disc5 As String
                Get
                    If (_Disc5.NullOrWhiteSpace) Then
                        _Disc5 = "0"
                    End If
                    Return _Disc5
                End Get
                Set(value As String)
                    _Disc5 = value
                End Set
            End Property
            Public Property Disc6 As String
                Get
                    ' The same write-back rule applies here: once Disc6 has been read while blank,
                    ' its field permanently holds "0" until a setter call replaces it.
                    If (_Disc6.NullOrWhiteSpace) Then
                        _Disc6 = "0"
                    End If
                    Return _Disc6
                End Get
                Set(value As String)
                    _Disc6 = value
                End Set
            End Property
            Public Property Disc7 As String
                Get
                    If (_Disc7.NullOrWhiteSpace) Then
                        _Disc7 = "0"
                    End If
                    Return _Disc7
                End Get
                Set(value As String)
                    _Disc7 = value
                End Set
            End Property
            Public Property Disc8 As String
                Get
                    If (_Disc8.NullOrWhiteSpace) Then
                        _Disc8 = "0"
                    End If
                    Return _Disc8
                End Get
                Set(value As String)
                    _Disc8 = value
                End Set
            End Property
            Public Property Disc9 As String
                Get
                    If (_Disc9.NullOrWhiteSpace) Then
                        ' Reading Disc9 twice in a row returns "0" both times without reassigning
                        ' the second time, because the first read already left the field
                        ' non-blank.
                        _Disc9 = "0"
                    End If
                    Return _Disc9
                End Get
                Set(value As String)
                    _Disc9 = value
                End Set
            End Property
            ''' <summary>
            ''' Disc10 continues the same pattern with a two-digit index; nothing in the class ties
            ''' the index to a position, so the report's bindings alone decide which column each
            ''' property fills.
            ''' </summary>
            Public Property Disc10 As String
                Get
                    If (_Disc10.NullOrWhiteSpace) Then
                        _Disc10 = "0"
                    End If
                    Return _Disc10
                End Get
                Set(value As String)
                    _Disc10 = value
                End Set
            End Property
            Public Property Disc11 As String
                Get
                    If (_Disc11.NullOrWhiteSpace) Then
                        _Disc11 = "0"
                    End If
                    Return _Disc11
                End Get
                Set(value As String)
                    _Disc11 = value
                End Set
            End Property
            Public Property Disc12 As String
                Get
                    If (_Disc12.NullOrWhiteSpace) Then
                        _Disc12 = "0"
                    End If
                    Return _Disc12
                End Get
                Set(value As String)
                    _Disc12 = value
                End Set
            End Property
            ''' <summary>
            ''' A value of "0" that was assigned on purpose and a "0" produced by the fallback are
            ''' indistinguishable to callers, so code cannot tell from the property whether a column
            ''' was ever filled.
            ''' </summary>
            Public Property Disc13 As String
                Get
                    If (_Disc13.NullOrWhiteSpace) Then
                        _Disc13 = "0"
                    End If
                    Return _Disc13
                End Get
                Set(value As String)
                    _Disc13 = value
                End Set
            End Property
            Public Property Disc14 As String
                Get
                    If (_Disc14.NullOrWhiteSpace) Then
                        _Disc14 = "0"
                    End If
                    Return _Disc14
                End Get
                Set(value As String)
                    _Disc14 = value
                End Set
            End Property
            Public Property Disc15 As String
                Get
                    If (_Disc15.NullOrWhiteSpace) Then
                        _Disc15 = "0"
                    End If
                    Return _Disc15
                End Get
                Set(value As String)
                    _Disc15 = value
                End Set
            End Property
            ''' <summary>
            ''' Disc16 is the last numbered column; adding a seventeenth means adding both a backing
            ''' field and a property with this getter, since an auto-property would return Nothing
            ''' instead of "0".
            ''' </summary>
            Public Property Disc16 As String
                Get
                    If (_Disc16.NullOrWhiteSpace) Then
                        _Disc16 = "0"
                    End If
                    Return _Disc16
                End Get
                Set(value As String)
                    ' Like every setter in this class, it stores the value as given, so a caller
                    ' can temporarily put Nothing in the field, but any read undoes that by
                    ' storing "0".
                    _Disc16 = value
                End Set
            End Property
            ''' <summary>
            ''' Niveis is an auto-property with no default, so unlike the numbered columns it
            ''' returns Nothing when never assigned.
            ''' </summary>
            Public Property Niveis As String
        End Class


        ''' <summary>
        ''' Percentagem holds sixty-four text columns in four groups of sixteen, prefixed TN, PN, TP
        ''' and PP and numbered Disc1 to Disc16 like Nivel's properties. Like Nivel it turns blanks
        ''' into "0" on read, but it does not inherit Disciplina, so it carries none of the base
        ''' members that Nota and Nivel get. Nothing here computes a value; callers format figures
        ''' before assigning them.
        ''' </summary>
        Public Class Percentagem

            ''' <summary>
            ''' The TN backing fields come first; each field pairs with exactly one property, and
            ''' all of them start as Nothing until set or read.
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
            ''' PN backing fields, one per numbered column, with the same start-as-Nothing rule as
            ''' the TN group.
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
            ''' TP backing fields; keeping the groups in the same order as the property groups below
            ''' makes it easier to see that each prefix has all sixteen entries.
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
            ''' PP backing fields, the last group; sixteen fields for each of four prefixes gives
            ''' the sixty-four columns.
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

            ''' <summary>
            ''' TN_Disc1 applies the "0" default: a blank stored value is replaced by "0" and that
            ''' replacement is saved, so later reads return "0" without repeating the assignment.
            ''' </summary>
            Public Property TN_Disc1 As String
                Get
                    ' Example: if TN_Disc1 was set to Nothing, the first read stores "0" and
                    ' returns it; setting "12" afterwards makes every following read return "12".
                    If (_TN_Disc1.NullOrWhiteSpace) Then
                        _TN_Disc1 = "0"
                    End If
                    Return _TN_Disc1
                End Get
                Set(value As String)
                    ' Stored exactly as given; any figure passed in keeps its original text, so
                    ' decimal separators and percent signs are whatever the caller supplied.
                    _TN_Disc1 = value
                End Set
            End Property
            Public Property TN_Disc2 As String
                Get
                    If (_TN_Disc2.NullOrWhiteSpace) Then
                        _TN_Disc2 = "0"
                    End If
                    Return _TN_Disc2
                End Get
                Set(value As String)
                    _TN_Disc2 = value
                End Set
            End Property
            Public Property TN_Disc3 As String
                Get
                    If (_TN_Disc3.NullOrWhiteSpace) Then
                        _TN_Disc3 = "0"
                    End If
                    Return _TN_Disc3
                End Get
                Set(value As String)
                    _TN_Disc3 = value
                End Set
            End Property
            Public Property TN_Disc4 As String
                Get
                    If (_TN_Disc4.NullOrWhiteSpace) Then
                        _TN_Disc4 = "0"
                    End If
                    Return _TN_Disc4
                End Get
                Set(value As String)
                    _TN_Disc4 = value
                End Set
            End Property
            Public Property TN_Disc5 As String
                Get
                    If (_TN_Disc5.NullOrWhiteSpace) Then
                        _TN_Disc5 = "0"
                    End If
                    Return _TN_Disc5
                End Get
                Set(value As String)
                    _TN_Disc5 = value
                End Set
            End Property
            ''' <summary>
            ''' Each TN property is checked separately, so a partly filled row reads "0" only in the
            ''' columns that were left blank and keeps real values in the rest.
            ''' </summary>
            Public Property TN_Disc6 As String
                Get
                    If (_TN_Disc6.NullOrWhiteSpace) Then
                        _TN_Disc6 = "0"
                    End If
                    Return _TN_Disc6
                End Get
                Set(value As String)
                    _TN_Disc6 = value
                End Set
            End Property
            Public Property TN_Disc7 As String
                Get
                    If (_TN_Disc7.NullOrWhiteSpace) Then
                        _TN_Disc7 = "0"
                    End If
                    Return _TN_Disc7
                End Get
                Set(value As String)
                    _TN_Disc7 = value
                End Set
            End Property
            Public Property TN_Disc8 As String
                Get
                    If (_TN_Disc8.NullOrWhiteSpace) Then
                        _TN_Disc8 = "0"
                    End If
                    Return _TN_Disc8
                End Get
                Set(value As String)
                    _TN_Disc8 = value
                End Set
            End Property
            Public Property TN_Disc9 As String
                Get
                    If (_TN_Disc9.NullOrWhiteSpace) Then
                        _TN_Disc9 = "0"
                    End If
                    Return _TN_Disc9
                End Get
                Set(value As String)
                    _TN_Disc9 = value
                End Set
            End Property
            ''' <summary>
            ''' TN_Disc10 follows the same rule; a column with no data shows "0" rather than an
            ''' empty cell, which means a report cannot distinguish a real zero from a missing
            ''' value.
            ''' </summary>
            Public Property TN_Disc10 As String
                Get
                    If (_TN_Disc10.NullOrWhiteSpace) Then
                        _TN_Disc10 = "0"
                    End If
                    Return _TN_Disc10
                End Get
                Set(value As String)
                    _TN_Disc10 = value
                End Set
            End Property
            Public Property TN_Disc11 As String
                Get
                    If (_TN_Disc11.NullOrWhiteSpace) Then
                        _TN_Disc11 = "0"
                    End If
                    Return _TN_Disc11
                End Get
                Set(value As String)
                    _TN_Disc11 = value
                End Set
            End Property
            Public Property TN_Disc12 As String
                Get
                    If (_TN_Disc12.NullOrWhiteSpace) Then
                        _TN_Disc12 = "0"
                    End If
                    Return _TN_Disc12
                End Get
                Set(value As String)
                    _TN_Disc12 = value
                End Set
            End Property
            Public Property TN_Disc13 As String
                Get
                    If (_TN_Disc13.NullOrWhiteSpace) Then
                        _TN_Disc13 = "0"
                    End If
                    Return _TN_Disc13
                End Get
                Set(value As String)
                    _TN_Disc13 = value
                End Set
            End Property
            Public Property TN_Disc14 As String
                Get
                    If (_TN_Disc14.NullOrWhiteSpace) Then
                        _TN_Disc14 = "0"
                    End If
                    Return _TN_Disc14
                End Get
                Set(value As String)
                    _TN_Disc14 = value
                End Set
            End Property
            Public Property TN_Disc15 As String
                Get
                    If (_TN_Disc15.NullOrWhiteSpace) Then
                        _TN_Disc15 = "0"
                    End If
                    Return _TN_Disc15
                End Get
                Set(value As String)
                    _TN_Disc15 = value
                End Set
            End Property
            ''' <summary>
            ''' TN_Disc16 closes the TN group; the PN group below repeats the same sixteen columns
            ''' with its own independent fields.
            ''' </summary>
            Public Property TN_Disc16 As String
                Get
                    If (_TN_Disc16.NullOrWhiteSpace) Then
                        _TN_Disc16 = "0"
                    End If
                    Return _TN_Disc16
                End Get
                Set(value As String)
                    _TN_Disc16 = value
                End Set
            End Property


            ''' <summary>
            ''' The PN group uses the same getter rule as TN; values in one group never fall back to
            ''' another group, so a blank PN column reads "0" even when the matching TN column has
            ''' data.
            ''' </summary>
            Public Property PN_Disc1 As String
                Get
                    ' As elsewhere, the read has a side effect: the first read of a blank PN_Disc1
                    ' leaves "0" in _PN_Disc1.
                    If (_PN_Disc1.NullOrWhiteSpace) Then
                        _PN_Disc1 = "0"
                    End If
                    Return _PN_Disc1
                End Get
                Set(value As String)
                    _PN_Disc1 = value
                End Set
            End Property
            Public Property PN_Disc2 As String
                Get
                    If (_PN_Disc2.NullOrWhiteSpace) Then
                        _PN_Disc2 = "0"
                    End If
                    Return _PN_Disc2
                End Get
                Set(value As String)
                    _PN_Disc2 = value
                End Set
            End Property
            Public Property PN_Disc3 As String
                Get
                    If (_PN_Disc3.NullOrWhiteSpace) Then
                        _PN_Disc3 = "0"
                    End If
                    Return _PN_Disc3
                End Get
                Set(value As String)
                    _PN_Disc3 = value
                End Set
            End Property
            Public Property PN_Disc4 As String
                Get
                    If (_PN_Disc4.NullOrWhiteSpace) Then
                        _PN_Disc4 = "0"
                    End If
                    Return _PN_Disc4
                End Get
                Set(value As String)
                    _PN_Disc4 = value
                End Set
            End Property
            Public Property PN_Disc5 As String
                Get
                    If (_PN_Disc5.NullOrWhiteSpace) Then
                        _PN_Disc5 = "0"
                    End If
                    Return _PN_Disc5
                End Get
                Set(value As String)
                    _PN_Disc5 = value
                End Set
            End Property
            ''' <summary>
            ''' PN_Disc6 keeps any assigned non-blank text unchanged, including text that is not a
            ''' number, since the getter only tests for blank.
            ''' </summary>
            Public Property PN_Disc6 As String
                Get
                    If (_PN_Disc6.NullOrWhiteSpace) Then
                        _PN_Disc6 = "0"
                    End If
                    Return _PN_Disc6
                End Get
                Set(value As String)
                    _PN_Disc6 = value
                End Set
            End Property
            Public Property PN_Disc7 As String
                Get
                    If (_PN_Disc7.NullOrWhiteSpace) Then
                        _PN_Disc7 = "0"
                    End If
                    Return _PN_Disc7
                End Get
                Set(value As String)
                    _PN_Disc7 = value
                End Set
            End Property
            Public Property PN_Disc8 As String
                Get
                    If (_PN_Disc8.NullOrWhiteSpace) Then
                        _PN_Disc8 = "0"
                    End If
                    Return _PN_Disc8
                End Get
                Set(value As String)
                    _PN_Disc8 = value
                End Set
            End Property
            Public Property PN_Disc9 As String
                Get
                    If (_PN_Disc9.NullOrWhiteSpace) Then
                        _PN_Disc9 = "0"
                    End If
                    Return _PN_Disc9
                End Get
                Set(value As String)
                    _PN_Disc9 = value
                End Set
            End Property
            Public Property PN_Disc10 As String
                Get
                    If (_PN_Disc10.NullOrWhiteSpace) Then
                        _PN_Disc10 = "0"
                    End If
                    Return _PN_Disc10
                End Get
                Set(value As String)
                    _PN_Disc10 = value
                End Set
            End Property
            Public Property PN_Disc11 As String
                Get
                    If (_PN_Disc11.NullOrWhiteSpace) Then
                        _PN_Disc11 = "0"
                    End If
                    Return _PN_Disc11
                End Get
                Set(value As String)
                    _PN_Disc11 = value
                End Set
            End Property
            ''' <summary>
            ''' Reading PN_Disc12 from several places returns the same stored text each time once it
            ''' is non-blank, because the getter never recomputes anything.
            ''' </summary>
            Public Property PN_Disc12 As String
                Get
                    If (_PN_Disc12.NullOrWhiteSpace) Then
                        _PN_Disc12 = "0"
                    End If
                    Return _PN_Disc12
                End Get
                Set(value As String)
                    _PN_Disc12 = value
                End Set
            End Property
            Public Property PN_Disc13 As String
                Get
                    If (_PN_Disc13.NullOrWhiteSpace) Then
                        _PN_Disc13 = "0"
                    End If
                    Return _PN_Disc13
                End Get
                Set(value As String)
                    _PN_Disc13 = value
                End Set
            End Property
            Public Property PN_Disc14 As String
                Get
                    If (_PN_Disc14.NullOrWhiteSpace) Then
                        _PN_Disc14 = "0"
                    End If
                    Return _PN_Disc14
                End Get
                Set(value As String)
                    _PN_Disc14 = value
                End Set
            End Property
            Public Property PN_Disc15 As String
                Get
                    If (_PN_Disc15.NullOrWhiteSpace) Then
                        _PN_Disc15 = "0"
                    End If
                    Return _PN_Disc15
                End Get
                Set(value As String)
                    _PN_Disc15 = value
                End Set
            End Property
            ''' <summary>
            ''' PN_Disc16 is the last column of the PN group; after it the TP group begins with its
            ''' own sixteen columns.
            ''' </summary>
            Public Property PN_Disc16 As String
                Get
                    If (_PN_Disc16.NullOrWhiteSpace) Then
                        _PN_Disc16 = "0"
                    End If
                    Return _PN_Disc16
                End Get
                Set(value As String)
                    _PN_Disc16 = value
                End Set
            End Property

            ''' <summary>
            ''' The TP group follows the same blank-to-"0" rule; its fields are separate from TN and
            ''' PN, so writing TP_Disc1 affects no other column.
            ''' </summary>
            Public Property TP_Disc1 As String
                Get
                    ' The check runs against _TP_Disc1 on every read, so assigning Nothing after a
                    ' value has been read brings the "0" back on the next read.
                    If (_TP_Disc1.NullOrWhiteSpace) Then
                        _TP_Disc1 = "0"
                    End If
                    Return _TP_Disc1
                End Get
                Set(value As String)
                    _TP_Disc1 = value
                End Set
            End Property
            Public Property TP_Disc2 As String
                Get
                    If (_TP_Disc2.NullOrWhiteSpace) Then
                        _TP_Disc2 = "0"
                    End If
                    Return _TP_Disc2
                End Get
                Set(value As String)
                    _TP_Disc2 = value
                End Set
            End Property
            Public Property TP_Disc3 As String
                Get
                    If (_TP_Disc3.NullOrWhiteSpace) Then
                        _TP_Disc3 = "0"
                    End If
                    Return _TP_Disc3
                End Get
                Set(value As String)
                    _TP_Disc3 = value
                End Set
            End Property
            Public Property TP_Disc4 As String
                Get
                    If (_TP_Disc4.NullOrWhiteSpace) Then
                        _TP_Disc4 = "0"
                    End If
                    Return _TP_Disc4
                End Get
                Set(value As String)
                    _TP_Disc4 = value
                End Set
            End Property
            Public Property TP_Disc5 As String
                Get
                    If (_TP_Disc5.NullOrWhiteSpace) Then
                        _TP_Disc5 = "0"
                    End If
                    Return _TP_Disc5
                End Get
                Set(value As String)
                    _TP_Disc5 = value
                End Set
            End Property
            Public Property TP_Disc6 As String
                Get
                    If (_TP_Disc6.NullOrWhiteSpace) Then
                        _TP_Disc6 = "0"
                    End If
                    Return _TP_Disc6
                End Get
                Set(value As String)
                    _TP_Disc6 = value
                End Set
            End Property
            ''' <summary>
            ''' TP_Disc7 behaves like every other TP column; a caller that wants an empty cell here
            ''' cannot get one, because any blank is turned into "0" on read.
            ''' </summary>
            Public Property TP_Disc7 As String
                Get
                    If (_TP_Disc7.NullOrWhiteSpace) Then
                        _TP_Disc7 = "0"
                    End If
                    Return _TP_Disc7
                End Get
                Set(value As String)
                    _TP_Disc7 = value
                End Set
            End Property
            Public Property TP_Disc8 As String
                Get
                    If (_TP_Disc8.NullOrWhiteSpace) Then
                        _TP_Disc8 = "0"
                    End If
                    Return _TP_Disc8
                End Get
                Set(value As String)
                    _TP_Disc8 = value
                End Set
            End Property
            Public Property TP_Disc9 As String
                Get
                    If (_TP_Disc9.NullOrWhiteSpace) Then
                        _TP_Disc9 = "0"
                    End If
                    Return _TP_Disc9
                End Get
                Set(value As String)
                    _TP_Disc9 = value
                End Set
            End Property
            Public Property TP_Disc10 As String
                Get
                    If (_TP_Disc10.NullOrWhiteSpace) Then
                        _TP_Disc10 = "0"
                    End If
                    Return _TP_Disc10
                End Get
                Set(value As String)
                    _TP_Disc10 = value
                End Set
            End Property
            Public Property TP_Disc11 As String
                Get
                    If (_TP_Disc11.NullOrWhiteSpace) Then
                        _TP_Disc11 = "0"
                    End If
                    Return _TP_Disc11
                End Get
                Set(value As String)
                    _TP_Disc11 = value
                End Set
            End Property
            Public Property TP_Disc12 As String
                Get
                    If (_TP_Disc12.NullOrWhiteSpace) Then
                        _TP_Disc12 = "0"
                    End If
                    Return _TP_Disc12
                End Get
                Set(value As String)
                    _TP_Disc12 = value
                End Set
            End Property
            ''' <summary>
            ''' Assigning "0" explicitly to TP_Disc13 and never assigning it at all give the same
            ''' reads, so callers need no special case for zero.
            ''' </summary>
            Public Property TP_Disc13 As String
                Get
                    If (_TP_Disc13.NullOrWhiteSpace) Then
                        _TP_Disc13 = "0"
                    End If
                    Return _TP_Disc13
                End Get
                Set(value As String)
                    _TP_Disc13 = value
                End Set
            End Property
            Public Property TP_Disc14 As String
                Get
                    If (_TP_Disc14.NullOrWhiteSpace) Then
                        _TP_Disc14 = "0"
                    End If
                    Return _TP_Disc14
                End Get
                Set(value As String)
                    _TP_Disc14 = value
                End Set
            End Property
            Public Property TP_Disc15 As String
                Get
                    If (_TP_Disc15.NullOrWhiteSpace) Then
                        _TP_Disc15 = "0"
                    End If
                    Return _TP_Disc15
                End Get
                Set(value As String)
                    _TP_Disc15 = value
                End Set
            End Property
            ''' <summary>
            ''' TP_Disc16 ends the TP group; the PP group that follows has the same sixteen numbered
            ''' columns.
            ''' </summary>
            Public Property TP_Disc16 As String
                Get
                    If (_TP_Disc16.NullOrWhiteSpace) Then
                        _TP_Disc16 = "0"
                    End If
                    Return _TP_Disc16
                End Get
                Set(value As String)
                    _TP_Disc16 = value
                End Set
            End Property

            ''' <summary>
            ''' The PP group is the last of the four and uses the identical getter, so all
            ''' sixty-four columns of a Percentagem read as "0" until given text.
            ''' </summary>
            Public Property PP_Disc1 As String
                Get
                    ' Example: a new Percentagem with only PP_Disc1 set to "50" returns "50" for
                    ' it and "0" for each of the other sixty-three properties.
                    If (_PP_Disc1.NullOrWhiteSpace) Then
                        _PP_Disc1 = "0"
                    End If
                    Return _PP_Disc1
                End Get
                Set(value As String)
                    _PP_Disc1 = value
                End Set
            End Property
            Public Property PP_Disc2 As String
                Get
                    If (_PP_Disc2.NullOrWhiteSpace) Then
                        _PP_Disc2 = "0"
                    End If
                    Return _PP_Disc2
                End Get
                Set(value As String)
                    _PP_Disc2 = value
                End Set
            End Property
            Public Property PP_Disc3 As String
                Get
                    If (_PP_Disc3.NullOrWhiteSpace) Then
                        _PP_Disc3 = "0"
                    End If
                    Return _PP_Disc3
                End Get
                Set(value As String)
                    _PP_Disc3 = value
                End Set
            End Property
            Public Property PP_Disc4 As String
                Get
                    If (_PP_Disc4.NullOrWhiteSpace) Then
                        _PP_Disc4 = "0"
                    End If
                    Return _PP_Disc4
                End Get
                Set(value As String)
                    _PP_Disc4 = value
                End Set
            End Property
            Public Property PP_Disc5 As String
                Get
                    If (_PP_Disc5.NullOrWhiteSpace) Then
                        _PP_Disc5 = "0"
                    End If
                    Return _PP_Disc5
                End Get
                Set(value As String)
                    _PP_Disc5 = value
                End Set
            End Property
            Public Property PP_Disc6 As String
                Get
                    If (_PP_Disc6.NullOrWhiteSpace) Then
                        _PP_Disc6 = "0"
                    End If
                    Return _PP_Disc6
                End Get
                Set(value As String)
                    _PP_Disc6 = value
                End Set
            End Property
            ''' <summary>
            ''' PP_Disc7 is stored as text like the rest; no rounding or scaling happens in the
            ''' class, so any formatting must be done before assignment.
            ''' </summary>
            Public Property PP_Disc7 As String
                Get
                    If (_PP_Disc7.NullOrWhiteSpace) Then
                        _PP_Disc7 = "0"
                    End If
                    Return _PP_Disc7
                End Get
                Set(value As String)
                    _PP_Disc7 = value
                End Set
            End Property
            Public Property PP_Disc8 As String
                Get
                    If (_PP_Disc8.NullOrWhiteSpace) Then
                        _PP_Disc8 = "0"
                    End If
                    Return _PP_Disc8
                End Get
                Set(value As String)
                    _PP_Disc8 = value
                End Set
            End Property
            Public Property PP_Disc9 As String
                Get
                    If (_PP_Disc9.NullOrWhiteSpace) Then
                        _PP_Disc9 = "0"
                    End If
                    Return _PP_Disc9
                End Get
                Set(value As String)
                    _PP_Disc9 = value
                End Set
            End Property
            Public Property PP_Disc10 As String
                Get
                    If (_PP_Disc10.NullOrWhiteSpace) Then
                        _PP_Disc10 = "0"
                    End If
                    Return _PP_Disc10
                End Get
                Set(value As String)
                    _PP_Disc10 = value
                End Set
            End Property
            Public Property PP_Disc11 As String
                Get
                    If (_PP_Disc11.NullOrWhiteSpace) Then
                        _PP_Disc11 = "0"
                    End If
                    Return _PP_Disc11
                End Get
                Set(value As String)
                    _PP_Disc11 = value
                End Set
            End Property
            Public Property PP_Disc12 As String
                Get
                    If (_PP_Disc12.NullOrWhiteSpace) Then
                        _PP_Disc12 = "0"
                    End If
                    Return _PP_Disc12
                End Get
                Set(value As String)
                    _PP_Disc12 = value
                End Set
            End Property
            ''' <summary>
            ''' As in every property here, the first read of a blank PP_Disc13 changes the field, so
            ''' inspecting the object before and after binding can show different stored values.
            ''' </summary>
            Public Property PP_Disc13 As String
                Get
                    If (_PP_Disc13.NullOrWhiteSpace) Then
                        _PP_Disc13 = "0"
                    End If
                    Return _PP_Disc13
                End Get
                Set(value As String)
                    _PP_Disc13 = value
                End Set
            End Property
            Public Property PP_Disc14 As String
                Get
                    If (_PP_Disc14.NullOrWhiteSpace) Then
                        _PP_Disc14 = "0"
                    End If
                    Return _PP_Disc14
                End Get
                Set(value As String)
                    _PP_Disc14 = value
                End Set
            End Property
            Public Property PP_Disc15 As String
                Get
                    If (_PP_Disc15.NullOrWhiteSpace) Then
                        _PP_Disc15 = "0"
                    End If
                    Return _PP_Disc15
                End Get
                Set(value As String)
                    _PP_Disc15 = value
                End Set
            End Property
            ''' <summary>
            ''' PP_Disc16 is the final column of the class; adding a further column in any group
            ''' needs a new backing field plus a property with this same getter to keep the "0"
            ''' default.
            ''' </summary>
            Public Property PP_Disc16 As String
                Get
                    If (_PP_Disc16.NullOrWhiteSpace) Then
                        _PP_Disc16 = "0"
                    End If
                    Return _PP_Disc16
                End Get
                Set(value As String)
                    ' The setter accepts any text including Nothing; a Nothing stored here lasts
                    ' only until the next read replaces it with "0".
                    _PP_Disc16 = value
                End Set
            End Property
        End Class

    End Class

End Class
End Namespace
