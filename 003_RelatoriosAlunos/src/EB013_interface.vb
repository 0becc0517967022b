Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
''' <summary>
''' A Telerik report class whose nested classes hold its data. Formula holds the header and the
''' student rows, and Disciplina holds the subject column headings. Nivel holds headings plus 30
''' per-subject values, and Percentagem holds four groups of 30 per-subject values. Every value is a
''' string, and blanks are filled lazily by getters: "--" for grades, "0" for counts.
''' </summary>
Public Class EB013_interface
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Header data for one report run plus the student rows in Notas. Subject columns are fixed at
    ''' 30 per row. The two Maisde properties report whether any row uses column 11 or column 21.
    ''' </summary>
    Public Class Formula
        ''' <summary>
        ''' ImagemEscola keeps only a reference to a System.Drawing.Image, and Formula never reads,
        ''' resizes, copies or disposes it. The image stays owned by the code that assigned it, so
        ''' disposing it while this Formula is still in use leaves the property pointing at an
        ''' unusable object. There is no initializer, so it is Nothing until a caller sets it, and
        ''' nothing in Formula checks for that.
        ''' </summary>
        Public Property ImagemEscola As Drawing.Image
        ''' <summary>
        ''' NomeEscola, MoradaEscola and the contact properties below are plain auto-properties with
        ''' no initializer, so each reads Nothing until assigned. Unlike the CF grade getters in
        ''' Nota, they never put a dash or any other placeholder in place of a missing value.
        ''' Whatever reads them has to cope with Nothing itself.
        ''' </summary>
        Public Property NomeEscola As String
        Public Property MoradaEscola As String
        ''' <summary>
        ''' Every new Formula starts with "EB059" here. The caller must assign this property to show
        ''' any other identifier.
        ''' </summary>
        Public Property IDRelatorio As String = "EB059"
        ''' <summary>
        ''' TelfEscola, FaxEscola and EmailEscola are free text. No format, length or pattern check
        ''' happens here. A phone number with spaces, an empty fax or an address without an at sign
        ''' is stored and returned exactly as given.
        ''' </summary>
        Public Property TelfEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String

        ''' <summary>
        ''' ImagemEsquerda and ImagemDireita follow the same rule as ImagemEscola: they store
        ''' references, have no default and are never disposed by this class. If one Image object is
        ''' assigned to more than one of the three properties, they share that single instance.
        ''' Disposing it through any of them then affects every property that holds it.
        ''' </summary>
        Public Property ImagemEsquerda As Drawing.Image
        Public Property ImagemDireita As Drawing.Image
        ''' <summary>
        ''' ComSombreado, like the three Esconde flags further down, has an explicit False
        ''' initializer. A Boolean already starts as False, so removing the initializer would keep
        ''' the same default at run time. Formula itself never reads this flag, so its effect
        ''' depends entirely on the code that consumes the object.
        ''' </summary>
        Public Property ComSombreado As Boolean = False
        ''' <summary>
        ''' AnoLetivo is a separate string from AnoCabecalho below and from Ano on each Nota row.
        ''' Setting one never fills the others, so a caller that needs the year in more than one
        ''' place must assign each property.
        ''' </summary>
        Public Property AnoLetivo As String


        ''' <summary>
        ''' True when at least one student row has something in Disc11. Only Disc11 is checked: a
        ''' row with Disc12 filled and Disc11 empty does not count. The value is recomputed on every
        ''' read by scanning Notas, so it follows rows added or changed after the Formula was
        ''' filled. Example: with 25 rows where one has Disc11 = "14", the result is True; an empty
        ''' Notas gives False.
        ''' </summary>
        Public ReadOnly Property Maisde10Disciplinas As Boolean
            Get
                ' List.Exists stops at the first row that matches and returns False for an empty
                ' list. Notas is settable, and if it has been set to Nothing, this read throws
                ' NullReferenceException. Disc11 is usually Nothing for unused columns.
                ' NullOrEmpty is an extension method and so a static call, which means it is
                ' reached with Nothing rather than failing at the call site.
                Return Notas.Exists(Function(x) Not x.Disc11.NullOrEmpty)
            End Get
        End Property
        ''' <summary>
        ''' Same rule, applied to the twenty-first column: True only when some row has Disc21
        ''' filled. Each flag checks its own single column, so this one does not imply
        ''' Maisde10Disciplinas. Example: 3 rows, where only the second has Disc21 = "B" and none
        ''' has Disc11, give True here and False for Maisde10Disciplinas.
        ''' </summary>
        Public ReadOnly Property Maisde20Disciplinas As Boolean
            Get
                ' Exists calls the lambda once per row, in list order, and stops at the first
                ' True. Example: with 40 rows where only row 35 has Disc21 filled, one read runs
                ' the test 35 times, and with no match it runs all 40. No result is cached, so
                ' every read of this property starts the scan again from the first row.
                Return Notas.Exists(Function(x) Not x.Disc21.NullOrEmpty)
            End Get
        End Property

        ''' <summary>
        ''' Starts as an empty list, so both column flags read False until rows are added. Replacing
        ''' the list with Nothing makes those flags throw when they are read.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        ''' <summary>
        ''' Legendas, Periodo and Turma are header text with no default and no validation. Formula
        ''' keeps no link between Turma and the rows in Notas, so nothing checks or filters the rows
        ''' against the class named here. Putting matching rows into the list is left to the caller.
        ''' </summary>
        Public Property Legendas As String
        Public Property Periodo As String
        Public Property Turma As String
        ''' <summary>
        ''' ProfessorTitular and DT are independent strings, and the class neither compares them nor
        ''' fills one from the other. EscondeDT below is a separate Boolean. Setting it to True does
        ''' not clear DT, so the text stays in place whatever the flag holds.
        ''' </summary>
        Public Property ProfessorTitular As String
        Public Property DT As String

        ''' <summary>
        ''' OrgaoGestao and NomeOrgaoGestao are two unrelated properties as far as this class goes.
        ''' Assigning one leaves the other Nothing, and no getter falls back from one to the other,
        ''' so callers must set each one they rely on.
        ''' </summary>
        Public Property OrgaoGestao As String

        ''' <summary>
        ''' EscondeData, EscondeDiretor and EscondeDT all default to False, so a new Formula asks to
        ''' hide nothing. They are independent: setting one to True changes no other property, and
        ''' Formula itself never reads any of them.
        ''' </summary>
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        ''' <summary>
        ''' AnoCabecalho has no default, is returned exactly as assigned and has no link to
        ''' AnoLetivo. The two can therefore hold different years if the caller fills them from
        ''' different sources.
        ''' </summary>
        Public Property AnoCabecalho As String
        ''' <summary>
        ''' Escola is stored separately from NomeEscola above, and the class never copies one into
        ''' the other. A caller that fills only NomeEscola leaves Escola as Nothing, and the reverse
        ''' is also true.
        ''' </summary>
        Public Property Escola As String
        Public Property NomeOrgaoGestao As String

        ''' <summary>
        ''' One student's row. Disc1 to Disc30 have no default, CF1 to CF30 read as "--" when blank,
        ''' and FI, FJ, FT and EstadoAluno start as "--" but keep whatever is assigned later.
        ''' </summary>
        Public Class Nota
            ''' <summary>
            ''' Backing fields for CF1 to CF30. They may hold Nothing or blank text until the
            ''' matching getter has run once, so read them through the properties.
            ''' </summary>
            Private _CF1 As String
            ''' <summary>
            ''' Each remaining _CF field belongs to exactly one property: the getter and setter of
            ''' CFn read and write _CFn and no other field. Because each getter writes only to its
            ''' own field, reading one grade column never changes another column, either on the same
            ''' row or on any other row.
            ''' </summary>
            Private _CF2 As String
            Private _CF3 As String
            Private _CF4 As String
            Private _CF5 As String
            Private _CF6 As String
            Private _CF7 As String
            Private _CF8 As String
            Private _CF9 As String
            Private _CF10 As String
            Private _CF11 As String
            Private _CF12 As String
            Private _CF13 As String
            Private _CF14 As String
            Private _CF15 As String
            Private _CF16 As String
            Private _CF17 As String
            Private _CF18 As String
            Private _CF19 As String
            Private _CF20 As String
            Private _CF21 As String
            Private _CF22 As String
            Private _CF23 As String
            Private _CF24 As String
            Private _CF25 As String
            Private _CF26 As String
            Private _CF27 As String
            Private _CF28 As String
            Private _CF29 As String
            Private _CF30 As String

            ''' <summary>
            ''' Disc1 to Disc30 are plain properties with no blank default, unlike CF1 to CF30. Keep
            ''' them that way. Maisde10Disciplinas and Maisde20Disciplinas depend on Disc11 and
            ''' Disc21 staying blank when a column is unused. A default such as "--" or "0" would
            ''' make both flags True whenever Notas holds at least one row.
            ''' </summary>
            Public Property Disc1 As String
            ''' <summary>
            ''' Disc2 to Disc10 behave like Disc1: they are stored and returned as given, Nothing
            ''' included, with no getter logic. Neither column flag reads them. A row that fills
            ''' only these columns therefore leaves both Maisde10Disciplinas and Maisde20Disciplinas
            ''' False.
            ''' </summary>
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String
            ''' <summary>
            ''' Disc10 is the last column before the first flag column. With exactly ten subjects, a
            ''' caller fills Disc1 to Disc10 and leaves Disc11 blank in every row, and in that case
            ''' Maisde10Disciplinas reads False.
            ''' </summary>
            Public Property Disc10 As String
            ''' <summary>
            ''' Read by Maisde10Disciplinas: a non-empty value here in any single row turns that
            ''' flag True for the whole report data.
            ''' </summary>
            Public Property Disc11 As String
            ''' <summary>
            ''' Neither flag inspects Disc12 to Disc20. Example: one row with Disc12 to Disc20 all
            ''' filled, but Disc11 and Disc21 left Nothing, gives False for both flags. Subjects
            ''' have to be placed from Disc1 upward without gaps for the flags to match the number
            ''' of columns in use.
            ''' </summary>
            Public Property Disc12 As String
            Public Property Disc13 As String
            Public Property Disc14 As String
            Public Property Disc15 As String
            Public Property Disc16 As String
            Public Property Disc17 As String
            Public Property Disc18 As String
            Public Property Disc19 As String
            Public Property Disc20 As String
            ''' <summary>
            ''' Read by Maisde20Disciplinas: a non-empty value here in any single row turns that
            ''' flag True, whatever Disc11 holds.
            ''' </summary>
            Public Property Disc21 As String
            ''' <summary>
            ''' The flags likewise ignore Disc22 to Disc30. Example: with 25 subjects filled as
            ''' Disc1 to Disc25 in at least one row, both flags read True because that row uses
            ''' Disc11 and Disc21. Columns 22 to 25 add nothing further to either flag.
            ''' </summary>
            Public Property Disc22 As String
            Public Property Disc23 As String
            Public Property Disc24 As String
            Public Property Disc25 As String
            Public Property Disc26 As String
            Public Property Disc27 As String
            Public Property Disc28 As String
            Public Property Disc29 As String
            ''' <summary>
            ''' Disc30 is the last subject column, and there is no Disc31. The same limit of 30
            ''' holds for CF, for Nivel, for Disciplina and for each group in Percentagem. A row
            ''' with more than 30 subjects has nowhere to put the extra ones, so adding a column
            ''' means adding a property to each of those classes together.
            ''' </summary>
            Public Property Disc30 As String
            ''' <summary>
            ''' Ano is free text with no default and no link to the header's AnoLetivo or
            ''' AnoCabecalho. Nothing checks that all rows carry the same value.
            ''' </summary>
            Public Property Ano As String
            ''' <summary>
            ''' This Nivel is a single free-text String on each row with no default. It shares only
            ''' its name with the Nivel class below, which holds thirty value columns plus headings,
            ''' and neither one reads or fills the other.
            ''' </summary>
            Public Property Nivel As String
            ''' <summary>
            ''' The grade getters CF1 to CF30 all follow this pattern, and a read here changes the
            ''' object. When the stored value is blank, the getter writes "--" into the backing
            ''' field before returning it. Example: after CF3 = "   ", the first read returns "--"
            ''' and the field now holds "--", so the spaces are gone and every later read also gives
            ''' "--". The getter never returns Nothing or blank text. That means CF cannot tell a
            ''' used subject column from an unused one, which is why Maisde10Disciplinas and
            ''' Maisde20Disciplinas test Disc11 and Disc21 instead.
            ''' </summary>
            Public Property CF1 As String
                Get
                    ' The test here is NullOrWhiteSpace, while Maisde10Disciplinas and
                    ' Maisde20Disciplinas use NullOrEmpty. A value the two helpers judge
                    ' differently counts as blank for the grade but as present for those flags.
                    ' Keep that in mind before switching either helper.
                    If _CF1.NullOrWhiteSpace Then
                        ' Because this stores "--" rather than only returning it, the backing
                        ' field differs before and after the first read. Code that looks at _CF1
                        ' directly sees Nothing before any get and "--" after one. Only the
                        ' property gives the same answer both times.
                        _CF1 = "--"
                    End If
                    ' The field is returned after the possible write, so the caller always gets
                    ' the exact text now held in _CF1. Two reads with no set between them give the
                    ' same result.
                    Return _CF1
                End Get
                Set(value As String)
                    ' The value is stored exactly as given, Nothing and blank text included. The
                    ' "--" replacement happens only on the next read. So an assignment made after
                    ' a read simply overwrites the stored dash, and the order of set and get never
                    ' loses a real grade.
                    _CF1 = value
                End Set
            End Property
            ''' <summary>
            ''' CF2 to CF30 repeat CF1 exactly, with only the field number changed. A change to the
            ''' blank rule or to the "--" text has to be made in all thirty getters. Missing one
            ''' would leave a single column showing a different placeholder from the rest.
            ''' </summary>
            Public Property CF2 As String
                Get
                    If _CF2.NullOrWhiteSpace Then
                        _CF2 = "--"
                    End If
                    Return _CF2
                End Get
                Set(value As String)
                    ' Assigning "--" here and never assigning at all end the same way, because
                    ' both read back as "--". Once the row is built, a reader cannot use "--" to
                    ' tell a grade left blank on purpose from one that was never supplied.
                    _CF2 = value
                End Set
            End Property
            Public Property CF3 As String
                Get
                    If _CF3.NullOrWhiteSpace Then
                        _CF3 = "--"
                    End If
                    Return _CF3
                End Get
                Set(value As String)
                    _CF3 = value
                End Set
            End Property
            Public Property CF4 As String
                Get
                    ' Only blank content is replaced, so any grade text that is not blank, such as
                    ' "0" or a letter, is returned exactly as stored. The getter does no range or
                    ' format check on the grade itself.
                    If _CF4.NullOrWhiteSpace Then
                        _CF4 = "--"
                    End If
                    Return _CF4
                End Get
                Set(value As String)
                    _CF4 = value
                End Set
            End Property
            Public Property CF5 As String
                Get
                    ' A value counts as blank only when all of it is blank. A real grade with
                    ' spaces around it, such as " 14 ", is not blank, so it is stored and returned
                    ' with those spaces. Any trimming has to happen before the set.
                    If _CF5.NullOrWhiteSpace Then
                        _CF5 = "--"
                    End If
                    Return _CF5
                End Get
                Set(value As String)
                    _CF5 = value
                End Set
            End Property
            Public Property CF6 As String
                Get
                    If _CF6.NullOrWhiteSpace Then
                        _CF6 = "--"
                    End If
                    Return _CF6
                End Get
                Set(value As String)
                    _CF6 = value
                End Set
            End Property
            Public Property CF7 As String
                Get
                    If _CF7.NullOrWhiteSpace Then
                        _CF7 = "--"
                    End If
                    Return _CF7
                End Get
                Set(value As String)
                    _CF7 = value
                End Set
            End Property
            Public Property CF8 As String
                Get
                    If _CF8.NullOrWhiteSpace Then
                        _CF8 = "--"
                    End If
                    Return _CF8
                End Get
                Set(value As String)
                    _CF8 = value
                End Set
            End Property
            Public Property CF9 As String
                Get
                    If _CF9.NullOrWhiteSpace Then
                        _CF9 = "--"
                    End If
                    Return _CF9
                End Get
                Set(value As String)
                    _CF9 = value
                End Set
            End Property
            Public Property CF10 As String
                Get
                    If _CF10.NullOrWhiteSpace Then
                        _CF10 = "--"
                    End If
                    Return _CF10
                End Get
                Set(value As String)
                    _CF10 = value
                End Set
            End Property
            ''' <summary>
            ''' Example: a row with Disc11 = Nothing and CF11 never set reads "--" here and adds
            ''' nothing to Maisde10Disciplinas. A row with Disc11 = "14" and CF11 never set also
            ''' reads "--" here, but it makes that flag True. The grade text alone does not show
            ''' which case applies.
            ''' </summary>
            Public Property CF11 As String
                Get
                    If _CF11.NullOrWhiteSpace Then
                        _CF11 = "--"
                    End If
                    Return _CF11
                End Get
                Set(value As String)
                    _CF11 = value
                End Set
            End Property
            Public Property CF12 As String
                Get
                    If _CF12.NullOrWhiteSpace Then
                        _CF12 = "--"
                    End If
                    Return _CF12
                End Get
                Set(value As String)
                    _CF12 = value
                End Set
            End Property
            Public Property CF13 As String
                Get
                    If _CF13.NullOrWhiteSpace Then
                        _CF13 = "--"
                    End If
                    Return _CF13
                End Get
                Set(value As String)
                    _CF13 = value
                End Set
            End Property
            Public Property CF14 As String
                Get
                    If _CF14.NullOrWhiteSpace Then
                        _CF14 = "--"
                    End If
                    Return _CF14
                End Get
                Set(value As String)
                    _CF14 = value
                End Set
            End Property
            ''' <summary>
            ''' Because reading fills blanks, code that copies a Nota through these properties gets
            ''' "--" wherever the source field held Nothing. Example: copying a row whose CF15 was
            ''' never set gives a copy whose _CF15 holds "--" from the start, not Nothing.
            ''' </summary>
            Public Property CF15 As String
                Get
                    If _CF15.NullOrWhiteSpace Then
                        _CF15 = "--"
                    End If
                    Return _CF15
                End Get
                Set(value As String)
                    _CF15 = value
                End Set
            End Property
            Public Property CF16 As String
                Get
                    If _CF16.NullOrWhiteSpace Then
                        _CF16 = "--"
                    End If
                    Return _CF16
                End Get
                Set(value As String)
                    _CF16 = value
                End Set
            End Property
            Public Property CF17 As String
                Get
                    If _CF17.NullOrWhiteSpace Then
                        _CF17 = "--"
                    End If
                    Return _CF17
                End Get
                Set(value As String)
                    _CF17 = value
                End Set
            End Property
            Public Property CF18 As String
                Get
                    If _CF18.NullOrWhiteSpace Then
                        _CF18 = "--"
                    End If
                    Return _CF18
                End Get
                Set(value As String)
                    _CF18 = value
                End Set
            End Property
            Public Property CF19 As String
                Get
                    If _CF19.NullOrWhiteSpace Then
                        _CF19 = "--"
                    End If
                    Return _CF19
                End Get
                Set(value As String)
                    _CF19 = value
                End Set
            End Property
            Public Property CF20 As String
                Get
                    If _CF20.NullOrWhiteSpace Then
                        _CF20 = "--"
                    End If
                    Return _CF20
                End Get
                Set(value As String)
                    _CF20 = value
                End Set
            End Property
            ''' <summary>
            ''' Example: in a list of three rows where only the last has Disc21 filled, CF21 reads
            ''' "--" on all three unless it is set, while Maisde20Disciplinas is True. The CF21 text
            ''' says nothing about whether column 21 is in use in that report.
            ''' </summary>
            Public Property CF21 As String
                Get
                    If _CF21.NullOrWhiteSpace Then
                        _CF21 = "--"
                    End If
                    Return _CF21
                End Get
                Set(value As String)
                    _CF21 = value
                End Set
            End Property
            Public Property CF22 As String
                Get
                    If _CF22.NullOrWhiteSpace Then
                        _CF22 = "--"
                    End If
                    Return _CF22
                End Get
                Set(value As String)
                    _CF22 = value
                End Set
            End Property
            Public Property CF23 As String
                Get
                    If _CF23.NullOrWhiteSpace Then
                        _CF23 = "--"
                    End If
                    Return _CF23
                End Get
                Set(value As String)
                    _CF23 = value
                End Set
            End Property
            Public Property CF24 As String
                Get
                    If _CF24.NullOrWhiteSpace Then
                        _CF24 = "--"
                    End If
                    Return _CF24
                End Get
                Set(value As String)
                    _CF24 = value
                End Set
            End Property
            Public Property CF25 As String
                Get
                    If _CF25.NullOrWhiteSpace Then
                        _CF25 = "--"
                    End If
                    Return _CF25
                End Get
                Set(value As String)
                    _CF25 = value
                End Set
            End Property
            Public Property CF26 As String
                Get
                    If _CF26.NullOrWhiteSpace Then
                        _CF26 = "--"
                    End If
                    Return _CF26
                End Get
                Set(value As String)
                    _CF26 = value
                End Set
            End Property
            Public Property CF27 As String
                Get
                    If _CF27.NullOrWhiteSpace Then
                        _CF27 = "--"
                    End If
                    Return _CF27
                End Get
                Set(value As String)
                    _CF27 = value
                End Set
            End Property
            Public Property CF28 As String
                Get
                    If _CF28.NullOrWhiteSpace Then
                        _CF28 = "--"
                    End If
                    Return _CF28
                End Get
                Set(value As String)
                    _CF28 = value
                End Set
            End Property
            Public Property CF29 As String
                Get
                    If _CF29.NullOrWhiteSpace Then
                        _CF29 = "--"
                    End If
                    Return _CF29
                End Get
                Set(value As String)
                    _CF29 = value
                End Set
            End Property
            ''' <summary>
            ''' CF30 is linked to Disc30 by its number alone. Nothing in Nota checks that a row has
            ''' a CF value for each Disc value it fills. A row may have Disc30 set while CF30 reads
            ''' "--", or CF30 set while Disc30 is Nothing.
            ''' </summary>
            Public Property CF30 As String
                Get
                    If _CF30.NullOrWhiteSpace Then
                        _CF30 = "--"
                    End If
                    Return _CF30
                End Get
                Set(value As String)
                    _CF30 = value
                End Set
            End Property

            ''' <summary>
            ''' NumOrdem and NumProcesso are Strings, not numbers, so no numeric check happens on
            ''' assignment. If they are compared or sorted as these strings, "10" comes before "9".
            ''' Nome has no default and is returned as assigned.
            ''' </summary>
            Public Property NumOrdem As String
            Public Property Nome As String
            Public Property NumProcesso As String
            ''' <summary>
            ''' Averbamentos is free text with no default. Unlike FI, FJ, FT and EstadoAluno below,
            ''' it reads Nothing until it is set.
            ''' </summary>
            Public Property Averbamentos As String
            ''' <summary>
            ''' FI, FJ, FT and EstadoAluno get "--" only from their initializers. They are plain
            ''' auto-properties, so a later assignment of Nothing or "" is kept and read back
            ''' unchanged. That differs from CF1 to CF30, whose getters turn any blank into "--" on
            ''' every read. A caller that clears one of these four must assign "--" itself to keep
            ''' the dash.
            ''' </summary>
            Public Property FI As String = "--"
            Public Property FJ As String = "--"
            Public Property FT As String = "--"
            Public Property EstadoAluno As String = "--"

        End Class
    End Class

    ''' <summary>
    ''' One row of 30 per-subject values. Nivel inherits the 30 column headings from Disciplina, so
    ''' one object carries both headings and values. Its Disc1 to Disc30 are not the ones on
    ''' Formula.Nota: here a blank reads as "0", while on Nota it stays blank so the column flags
    ''' can detect it.
    ''' </summary>
    Public Class Nivel
        Inherits Disciplina

        ''' <summary>
        ''' Backing fields for Disc1 to Disc30. Until the matching getter has run, a field may still
        ''' be Nothing, so use the properties.
        ''' </summary>
        Private _Disc1 As String
        ''' <summary>
        ''' Each _Discn field here belongs only to this class and has no link to the Disc properties
        ''' of Formula.Nota, even though the names match. Filling a Nivel never changes the rows in
        ''' Notas. It also never affects Maisde10Disciplinas or Maisde20Disciplinas, which scan only
        ''' that list.
        ''' </summary>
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
        Private _Disc17 As String
        Private _Disc18 As String
        Private _Disc19 As String
        Private _Disc20 As String
        Private _Disc21 As String
        Private _Disc22 As String
        Private _Disc23 As String
        Private _Disc24 As String
        Private _Disc25 As String
        Private _Disc26 As String
        Private _Disc27 As String
        Private _Disc28 As String
        Private _Disc29 As String
        Private _Disc30 As String

        ''' <summary>
        ''' Disc1 to Disc30 here read as "0" when blank, and the read stores "0" in the backing
        ''' field, so a get changes the object. Example: a new Nivel reads "0" in all 30 columns
        ''' without any setter being called. The value is text with no numeric check: "abc" assigned
        ''' here comes back as "abc".
        ''' </summary>
        Public Property Disc1 As String
            Get
                If _Disc1.NullOrWhiteSpace Then
                    _Disc1 = "0"
                End If
                Return _Disc1
            End Get
            Set(value As String)
                ' Stored as given. A Nothing assigned after a read turns back into "0" on the
                ' following read, so this property never hands out Nothing.
                _Disc1 = value
            End Set
        End Property
        ''' <summary>
        ''' Disc2 to Disc30 copy Disc1 with only the number changed, so a change to the "0" default
        ''' has to be repeated in all thirty getters here. The 120 getters in Percentagem use the
        ''' same text. Changing it in only one class leaves the two classes showing different
        ''' placeholders.
        ''' </summary>
        Public Property Disc2 As String
            Get
                If _Disc2.NullOrWhiteSpace Then
                    _Disc2 = "0"
                End If
                Return _Disc2
            End Get
            Set(value As String)
                ' A "0" set by the caller and a value never set cannot be told apart, because both
                ' read "0". This getter never returns blank text, so a report that needs an empty
                ' cell for an unused column cannot get one from this property.
                _Disc2 = value
            End Set
        End Property
        Public Property Disc3 As String
            Get
                If _Disc3.NullOrWhiteSpace Then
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
                ' The placeholder here is "0", not the "--" used by the CF grades in Nota.
                ' Example: a subject with no data reads "--" as a grade in a Nota and "0" in a
                ' Nivel. The same missing value therefore looks different depending on which class
                ' holds it.
                If _Disc4.NullOrWhiteSpace Then
                    _Disc4 = "0"
                End If
                Return _Disc4
            End Get
            Set(value As String)
                _Disc4 = value
            End Set
        End Property
        Public Property Disc5 As String
            Get
                If _Disc5.NullOrWhiteSpace Then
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
                If _Disc6.NullOrWhiteSpace Then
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
                If _Disc7.NullOrWhiteSpace Then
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
                If _Disc8.NullOrWhiteSpace Then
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
                If _Disc9.NullOrWhiteSpace Then
                    _Disc9 = "0"
                End If
                Return _Disc9
            End Get
            Set(value As String)
                _Disc9 = value
            End Set
        End Property
        Public Property Disc10 As String
            Get
                If _Disc10.NullOrWhiteSpace Then
                    _Disc10 = "0"
                End If
                Return _Disc10
            End Get
            Set(value As String)
                _Disc10 = value
            End Set
        End Property
        ''' <summary>
        ''' Maisde10Disciplinas does not read Nivel.Disc11; it scans only Formula.Notas. Because
        ''' this getter never returns blank text, it cannot mark an unused column the way
        ''' Nota.Disc11 does. After the first read it holds "0" whether or not the column is in use.
        ''' </summary>
        Public Property Disc11 As String
            Get
                If _Disc11.NullOrWhiteSpace Then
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
                If _Disc12.NullOrWhiteSpace Then
                    _Disc12 = "0"
                End If
                Return _Disc12
            End Get
            Set(value As String)
                _Disc12 = value
            End Set
        End Property
        Public Property Disc13 As String
            Get
                If _Disc13.NullOrWhiteSpace Then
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
                If _Disc14.NullOrWhiteSpace Then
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
                If _Disc15.NullOrWhiteSpace Then
                    _Disc15 = "0"
                End If
                Return _Disc15
            End Get
            Set(value As String)
                _Disc15 = value
            End Set
        End Property

        ''' <summary>
        ''' Disc16 to Disc30 follow the same lazy "0" rule. Example: a Nivel filled for a report
        ''' with only 12 subjects still reads "0" in columns 13 to 30, so these values cannot decide
        ''' whether those columns are hidden.
        ''' </summary>
        Public Property Disc16 As String
            Get
                If _Disc16.NullOrWhiteSpace Then
                    _Disc16 = "0"
                End If
                Return _Disc16
            End Get
            Set(value As String)
                _Disc16 = value
            End Set
        End Property
        Public Property Disc17 As String
            Get
                If _Disc17.NullOrWhiteSpace Then
                    _Disc17 = "0"
                End If
                Return _Disc17
            End Get
            Set(value As String)
                _Disc17 = value
            End Set
        End Property
        Public Property Disc18 As String
            Get
                If _Disc18.NullOrWhiteSpace Then
                    _Disc18 = "0"
                End If
                Return _Disc18
            End Get
            Set(value As String)
                _Disc18 = value
            End Set
        End Property
        Public Property Disc19 As String
            Get
                If _Disc19.NullOrWhiteSpace Then
                    _Disc19 = "0"
                End If
                Return _Disc19
            End Get
            Set(value As String)
                _Disc19 = value
            End Set
        End Property
        Public Property Disc20 As String
            Get
                If _Disc20.NullOrWhiteSpace Then
                    _Disc20 = "0"
                End If
                Return _Disc20
            End Get
            Set(value As String)
                _Disc20 = value
            End Set
        End Property
        Public Property Disc21 As String
            Get
                If _Disc21.NullOrWhiteSpace Then
                    _Disc21 = "0"
                End If
                Return _Disc21
            End Get
            Set(value As String)
                _Disc21 = value
            End Set
        End Property
        Public Property Disc22 As String
            Get
                If _Disc22.NullOrWhiteSpace Then
                    _Disc22 = "0"
                End If
                Return _Disc22
            End Get
            Set(value As String)
                _Disc22 = value
            End Set
        End Property
        Public Property Disc23 As String
            Get
                If _Disc23.NullOrWhiteSpace Then
                    _Disc23 = "0"
                End If
                Return _Disc23
            End Get
            Set(value As String)
                _Disc23 = value
            End Set
        End Property
        Public Property Disc24 As String
            Get
                If _Disc24.NullOrWhiteSpace Then
                    _Disc24 = "0"
                End If
                Return _Disc24
            End Get
            Set(value As String)
                _Disc24 = value
            End Set
        End Property
        Public Property Disc25 As String
            Get
                If _Disc25.NullOrWhiteSpace Then
                    _Disc25 = "0"
                End If
                Return _Disc25
            End Get
            Set(value As String)
                _Disc25 = value
            End Set
        End Property
        Public Property Disc26 As String
            Get
                If _Disc26.NullOrWhiteSpace Then
                    _Disc26 = "0"
                End If
                Return _Disc26
            End Get
            Set(value As String)
                _Disc26 = value
            End Set
        End Property
        Public Property Disc27 As String
            Get
                If _Disc27.NullOrWhiteSpace Then
                    _Disc27 = "0"
                End If
                Return _Disc27
            End Get
            Set(value As String)
                _Disc27 = value
            End Set
        End Property
        Public Property Disc28 As String
            Get
                If _Disc28.NullOrWhiteSpace Then
                    _Disc28 = "0"
                End If
                Return _Disc28
            End Get
            Set(value As String)
                _Disc28 = value
            End Set
        End Property
        Public Property Disc29 As String
            Get
                If _Disc29.NullOrWhiteSpace Then
                    _Disc29 = "0"
                End If
                Return _Disc29
            End Get
            Set(value As String)
                _Disc29 = value
            End Set
        End Property
        ''' <summary>
        ''' Disc30 is the last value column. With its 30 inherited headings and Niveis and Mencao, a
        ''' Nivel has 62 public properties. Every heading stays Nothing unless set, while every
        ''' value column reads at least "0".
        ''' </summary>
        Public Property Disc30 As String
            Get
                If _Disc30.NullOrWhiteSpace Then
                    _Disc30 = "0"
                End If
                Return _Disc30
            End Get
            Set(value As String)
                _Disc30 = value
            End Set
        End Property

        ''' <summary>
        ''' Niveis and Mencao have no default and stay Nothing until set, unlike the Disc columns
        ''' above, which read as "0".
        ''' </summary>
        Public Property Niveis As String
        ''' <summary>
        ''' Mencao, like Niveis, is a plain auto-property with no getter logic, so it is returned
        ''' exactly as set, with Nothing or blank text included.
        ''' </summary>
        Public Property Mencao As String

    End Class

    ''' <summary>
    ''' The 30 subject column headings. None has a default: a heading that is never set stays
    ''' Nothing, while the values in Nivel read as "0". Nivel inherits all of these properties.
    ''' </summary>
    Public Class Disciplina
        ''' <summary>
        ''' These headings are plain auto-properties, returned unchanged with Nothing included and
        ''' no placeholder. A heading is linked to a value column only by the shared number in their
        ''' names. The class does not check that each column with values has a heading, or the
        ''' reverse.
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
        ''' <summary>
        ''' A heading set for column 11 does not affect Maisde10Disciplinas, which looks only at
        ''' Disc11 in Formula.Notas. Headings and the column flags are filled separately, so they
        ''' can disagree, for example when column 11 has a heading but no row uses that column.
        ''' </summary>
        Public Property Disc11doCabecalho As String
        Public Property Disc12doCabecalho As String
        Public Property Disc13doCabecalho As String
        Public Property Disc14doCabecalho As String
        Public Property Disc15doCabecalho As String
        Public Property Disc16doCabecalho As String
        Public Property Disc17doCabecalho As String
        Public Property Disc18doCabecalho As String
        Public Property Disc19doCabecalho As String
        ''' <summary>
        ''' Because Nivel inherits Disciplina, a Nivel can be passed wherever a Disciplina is
        ''' expected. Through that type only these headings are visible, not the Nivel values.
        ''' </summary>
        Public Property Disc20doCabecalho As String
        Public Property Disc21doCabecalho As String
        Public Property Disc22doCabecalho As String
        Public Property Disc23doCabecalho As String
        Public Property Disc24doCabecalho As String
        Public Property Disc25doCabecalho As String
        Public Property Disc26doCabecalho As String
        Public Property Disc27doCabecalho As String
        Public Property Disc28doCabecalho As String
        Public Property Disc29doCabecalho As String
        ''' <summary>
        ''' Disc30doCabecalho is the last heading. The count of 30 matches the value columns in
        ''' Nivel, Nota and each Percentagem group, but nothing here enforces that the counts stay
        ''' equal.
        ''' </summary>
        Public Property Disc30doCabecalho As String
    End Class

    ''' <summary>
    ''' Four groups of 30 values, TN, PN, TP and PP, numbered 1 to 30 like the Disc columns. Every
    ''' getter reads "0" when blank and writes that "0" into its backing field, the same lazy
    ''' default as Nivel. All values are text. Whatever formatting the caller applies is shown as
    ''' is, and this class does no arithmetic, rounding or range check.
    ''' </summary>
    Public Class Percentagem
        ''' <summary>
        ''' 120 backing fields, one for each property below. Until the matching getter has run, a
        ''' field may still be Nothing or blank, so read the values only through the properties.
        ''' </summary>
        Private _TN_Disc1 As String
        ''' <summary>
        ''' The fields form four blocks of 30, TN, PN, TP and PP, in the same order as the
        ''' properties. Each property reads and writes only the field with its exact name, so a
        ''' value in one group never reaches another.
        ''' </summary>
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
        Private _TN_Disc17 As String
        Private _TN_Disc18 As String
        Private _TN_Disc19 As String
        Private _TN_Disc20 As String
        Private _TN_Disc21 As String
        Private _TN_Disc22 As String
        Private _TN_Disc23 As String
        Private _TN_Disc24 As String
        Private _TN_Disc25 As String
        Private _TN_Disc26 As String
        Private _TN_Disc27 As String
        Private _TN_Disc28 As String
        Private _TN_Disc29 As String
        Private _TN_Disc30 As String
        ''' <summary>
        ''' _PN_Disc1 starts the second block. A TN value and a PN value with the same number are
        ''' unrelated fields. Example: setting TN_Disc5 to "12" leaves PN_Disc5 reading "0".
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
        Private _PN_Disc17 As String
        Private _PN_Disc18 As String
        Private _PN_Disc19 As String
        Private _PN_Disc20 As String
        Private _PN_Disc21 As String
        Private _PN_Disc22 As String
        Private _PN_Disc23 As String
        Private _PN_Disc24 As String
        Private _PN_Disc25 As String
        Private _PN_Disc26 As String
        Private _PN_Disc27 As String
        Private _PN_Disc28 As String
        Private _PN_Disc29 As String
        Private _PN_Disc30 As String
        ''' <summary>
        ''' _TP_Disc1 starts the third block. As with PN, nothing in the class derives a TP value
        ''' from TN, PN or PP, so each one is only what was assigned or the "0" default.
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
        Private _TP_Disc17 As String
        Private _TP_Disc18 As String
        Private _TP_Disc19 As String
        Private _TP_Disc20 As String
        Private _TP_Disc21 As String
        Private _TP_Disc22 As String
        Private _TP_Disc23 As String
        Private _TP_Disc24 As String
        Private _TP_Disc25 As String
        Private _TP_Disc26 As String
        Private _TP_Disc27 As String
        Private _TP_Disc28 As String
        Private _TP_Disc29 As String
        Private _TP_Disc30 As String
        ''' <summary>
        ''' _PP_Disc1 starts the last block. No field is shared between blocks, so setting PP_Disc7
        ''' changes neither TP_Disc7 nor any TN or PN value.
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
        Private _PP_Disc17 As String
        Private _PP_Disc18 As String
        Private _PP_Disc19 As String
        Private _PP_Disc20 As String
        Private _PP_Disc21 As String
        Private _PP_Disc22 As String
        Private _PP_Disc23 As String
        Private _PP_Disc24 As String
        Private _PP_Disc25 As String
        Private _PP_Disc26 As String
        Private _PP_Disc27 As String
        Private _PP_Disc28 As String
        Private _PP_Disc29 As String
        Private _PP_Disc30 As String

        ''' <summary>
        ''' The TN group. A blank reads as "0" and that "0" is stored, so after the first read the
        ''' field is no longer blank. The setter accepts anything, Nothing included.
        ''' </summary>
        Public Property TN_Disc1 As String
            Get
                If _TN_Disc1.NullOrWhiteSpace Then
                    _TN_Disc1 = "0"
                End If
                ' The field is returned after the possible write. The first read of an unset
                ' TN_Disc1 returns "0", and a second read finds "0" already stored and skips the
                ' assignment, so both reads give the same result.
                Return _TN_Disc1
            End Get
            Set(value As String)
                _TN_Disc1 = value
            End Set
        End Property
        ''' <summary>
        ''' TN_Disc2 to TN_Disc30 repeat TN_Disc1 with only the number changed, and the PN, TP and
        ''' PP groups below repeat the same body. Any change to the blank rule has to be carried
        ''' into all 120 getters for every cell of the table to keep the same placeholder.
        ''' </summary>
        Public Property TN_Disc2 As String
            Get
                If _TN_Disc2.NullOrWhiteSpace Then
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
                If _TN_Disc3.NullOrWhiteSpace Then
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
                If _TN_Disc4.NullOrWhiteSpace Then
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
                If _TN_Disc5.NullOrWhiteSpace Then
                    _TN_Disc5 = "0"
                End If
                Return _TN_Disc5
            End Get
            Set(value As String)
                _TN_Disc5 = value
            End Set
        End Property
        Public Property TN_Disc6 As String
            Get
                If _TN_Disc6.NullOrWhiteSpace Then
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
                If _TN_Disc7.NullOrWhiteSpace Then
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
                If _TN_Disc8.NullOrWhiteSpace Then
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
                If _TN_Disc9.NullOrWhiteSpace Then
                    _TN_Disc9 = "0"
                End If
                Return _TN_Disc9
            End Get
            Set(value As String)
                _TN_Disc9 = value
            End Set
        End Property
        Public Property TN_Disc10 As String
            Get
                If _TN_Disc10.NullOrWhiteSpace Then
                    _TN_Disc10 = "0"
                End If
                Return _TN_Disc10
            End Get
            Set(value As String)
                _TN_Disc10 = value
            End Set
        End Property
        ''' <summary>
        ''' Percentagem does not look at Formula or its flags. TN_Disc11 reads "0" even when no row
        ''' in Notas uses column 11, so a zero here does not show whether that column is in use.
        ''' </summary>
        Public Property TN_Disc11 As String
            Get
                If _TN_Disc11.NullOrWhiteSpace Then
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
                If _TN_Disc12.NullOrWhiteSpace Then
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
                If _TN_Disc13.NullOrWhiteSpace Then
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
                If _TN_Disc14.NullOrWhiteSpace Then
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
                If _TN_Disc15.NullOrWhiteSpace Then
                    _TN_Disc15 = "0"
                End If
                Return _TN_Disc15
            End Get
            Set(value As String)
                _TN_Disc15 = value
            End Set
        End Property
        Public Property TN_Disc16 As String
            Get
                If _TN_Disc16.NullOrWhiteSpace Then
                    _TN_Disc16 = "0"
                End If
                Return _TN_Disc16
            End Get
            Set(value As String)
                _TN_Disc16 = value
            End Set
        End Property
        Public Property TN_Disc17 As String
            Get
                If _TN_Disc17.NullOrWhiteSpace Then
                    _TN_Disc17 = "0"
                End If
                Return _TN_Disc17
            End Get
            Set(value As String)
                _TN_Disc17 = value
            End Set
        End Property
        Public Property TN_Disc18 As String
            Get
                If _TN_Disc18.NullOrWhiteSpace Then
                    _TN_Disc18 = "0"
                End If
                Return _TN_Disc18
            End Get
            Set(value As String)
                _TN_Disc18 = value
            End Set
        End Property
        Public Property TN_Disc19 As String
            Get
                If _TN_Disc19.NullOrWhiteSpace Then
                    _TN_Disc19 = "0"
                End If
                Return _TN_Disc19
            End Get
            Set(value As String)
                _TN_Disc19 = value
            End Set
        End Property
        Public Property TN_Disc20 As String
            Get
                If _TN_Disc20.NullOrWhiteSpace Then
                    _TN_Disc20 = "0"
                End If
                Return _TN_Disc20
            End Get
            Set(value As String)
                _TN_Disc20 = value
            End Set
        End Property
        Public Property TN_Disc21 As String
            Get
                If _TN_Disc21.NullOrWhiteSpace Then
                    _TN_Disc21 = "0"
                End If
                Return _TN_Disc21
            End Get
            Set(value As String)
                _TN_Disc21 = value
            End Set
        End Property
        Public Property TN_Disc22 As String
            Get
                If _TN_Disc22.NullOrWhiteSpace Then
                    _TN_Disc22 = "0"
                End If
                Return _TN_Disc22
            End Get
            Set(value As String)
                _TN_Disc22 = value
            End Set
        End Property
        Public Property TN_Disc23 As String
            Get
                If _TN_Disc23.NullOrWhiteSpace Then
                    _TN_Disc23 = "0"
                End If
                Return _TN_Disc23
            End Get
            Set(value As String)
                _TN_Disc23 = value
            End Set
        End Property
        Public Property TN_Disc24 As String
            Get
                If _TN_Disc24.NullOrWhiteSpace Then
                    _TN_Disc24 = "0"
                End If
                Return _TN_Disc24
            End Get
            Set(value As String)
                _TN_Disc24 = value
            End Set
        End Property
        Public Property TN_Disc25 As String
            Get
                If _TN_Disc25.NullOrWhiteSpace Then
                    _TN_Disc25 = "0"
                End If
                Return _TN_Disc25
            End Get
            Set(value As String)
                _TN_Disc25 = value
            End Set
        End Property
        Public Property TN_Disc26 As String
            Get
                If _TN_Disc26.NullOrWhiteSpace Then
                    _TN_Disc26 = "0"
                End If
                Return _TN_Disc26
            End Get
            Set(value As String)
                _TN_Disc26 = value
            End Set
        End Property
        Public Property TN_Disc27 As String
            Get
                If _TN_Disc27.NullOrWhiteSpace Then
                    _TN_Disc27 = "0"
                End If
                Return _TN_Disc27
            End Get
            Set(value As String)
                _TN_Disc27 = value
            End Set
        End Property
        Public Property TN_Disc28 As String
            Get
                If _TN_Disc28.NullOrWhiteSpace Then
                    _TN_Disc28 = "0"
                End If
                Return _TN_Disc28
            End Get
            Set(value As String)
                _TN_Disc28 = value
            End Set
        End Property
        Public Property TN_Disc29 As String
            Get
                If _TN_Disc29.NullOrWhiteSpace Then
                    _TN_Disc29 = "0"
                End If
                Return _TN_Disc29
            End Get
            Set(value As String)
                _TN_Disc29 = value
            End Set
        End Property
        ''' <summary>
        ''' TN_Disc30 ends the TN group, and the PN group below starts again at column 1. Properties
        ''' in different groups with the same number share nothing but that number.
        ''' </summary>
        Public Property TN_Disc30 As String
            Get
                If _TN_Disc30.NullOrWhiteSpace Then
                    _TN_Disc30 = "0"
                End If
                Return _TN_Disc30
            End Get
            Set(value As String)
                _TN_Disc30 = value
            End Set
        End Property

        ''' <summary>
        ''' The PN group, with the same rule: a blank reads as "0" and is stored that way, and a set
        ''' value is returned unchanged.
        ''' </summary>
        Public Property PN_Disc1 As String
            Get
                If _PN_Disc1.NullOrWhiteSpace Then
                    _PN_Disc1 = "0"
                End If
                Return _PN_Disc1
            End Get
            Set(value As String)
                ' Assigned text is kept as it is. A value such as "12,5" or "12.5" is stored with
                ' whatever decimal separator the caller used, because the class neither parses nor
                ' reformats it.
                _PN_Disc1 = value
            End Set
        End Property
        Public Property PN_Disc2 As String
            Get
                If _PN_Disc2.NullOrWhiteSpace Then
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
                If _PN_Disc3.NullOrWhiteSpace Then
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
                If _PN_Disc4.NullOrWhiteSpace Then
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
                If _PN_Disc5.NullOrWhiteSpace Then
                    _PN_Disc5 = "0"
                End If
                Return _PN_Disc5
            End Get
            Set(value As String)
                _PN_Disc5 = value
            End Set
        End Property
        Public Property PN_Disc6 As String
            Get
                If _PN_Disc6.NullOrWhiteSpace Then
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
                If _PN_Disc7.NullOrWhiteSpace Then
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
                If _PN_Disc8.NullOrWhiteSpace Then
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
                If _PN_Disc9.NullOrWhiteSpace Then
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
                If _PN_Disc10.NullOrWhiteSpace Then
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
                If _PN_Disc11.NullOrWhiteSpace Then
                    _PN_Disc11 = "0"
                End If
                Return _PN_Disc11
            End Get
            Set(value As String)
                _PN_Disc11 = value
            End Set
        End Property
        Public Property PN_Disc12 As String
            Get
                If _PN_Disc12.NullOrWhiteSpace Then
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
                If _PN_Disc13.NullOrWhiteSpace Then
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
                If _PN_Disc14.NullOrWhiteSpace Then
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
                If _PN_Disc15.NullOrWhiteSpace Then
                    _PN_Disc15 = "0"
                End If
                Return _PN_Disc15
            End Get
            Set(value As String)
                _PN_Disc15 = value
            End Set
        End Property
        Public Property PN_Disc16 As String
            Get
                If _PN_Disc16.NullOrWhiteSpace Then
                    _PN_Disc16 = "0"
                End If
                Return _PN_Disc16
            End Get
            Set(value As String)
                _PN_Disc16 = value
            End Set
        End Property
        Public Property PN_Disc17 As String
            Get
                If _PN_Disc17.NullOrWhiteSpace Then
                    _PN_Disc17 = "0"
                End If
                Return _PN_Disc17
            End Get
            Set(value As String)
                _PN_Disc17 = value
            End Set
        End Property
        Public Property PN_Disc18 As String
            Get
                If _PN_Disc18.NullOrWhiteSpace Then
                    _PN_Disc18 = "0"
                End If
                Return _PN_Disc18
            End Get
            Set(value As String)
                _PN_Disc18 = value
            End Set
        End Property
        Public Property PN_Disc19 As String
            Get
                If _PN_Disc19.NullOrWhiteSpace Then
                    _PN_Disc19 = "0"
                End If
                Return _PN_Disc19
            End Get
            Set(value As String)
                _PN_Disc19 = value
            End Set
        End Property
        Public Property PN_Disc20 As String
            Get
                If _PN_Disc20.NullOrWhiteSpace Then
                    _PN_Disc20 = "0"
                End If
                Return _PN_Disc20
            End Get
            Set(value As String)
                _PN_Disc20 = value
            End Set
        End Property
        Public Property PN_Disc21 As String
            Get
                If _PN_Disc21.NullOrWhiteSpace Then
                    _PN_Disc21 = "0"
                End If
                Return _PN_Disc21
            End Get
            Set(value As String)
                _PN_Disc21 = value
            End Set
        End Property
        Public Property PN_Disc22 As String
            Get
                If _PN_Disc22.NullOrWhiteSpace Then
                    _PN_Disc22 = "0"
                End If
                Return _PN_Disc22
            End Get
            Set(value As String)
                _PN_Disc22 = value
            End Set
        End Property
        Public Property PN_Disc23 As String
            Get
                If _PN_Disc23.NullOrWhiteSpace Then
                    _PN_Disc23 = "0"
                End If
                Return _PN_Disc23
            End Get
            Set(value As String)
                _PN_Disc23 = value
            End Set
        End Property
        Public Property PN_Disc24 As String
            Get
                If _PN_Disc24.NullOrWhiteSpace Then
                    _PN_Disc24 = "0"
                End If
                Return _PN_Disc24
            End Get
            Set(value As String)
                _PN_Disc24 = value
            End Set
        End Property
        Public Property PN_Disc25 As String
            Get
                If _PN_Disc25.NullOrWhiteSpace Then
                    _PN_Disc25 = "0"
                End If
                Return _PN_Disc25
            End Get
            Set(value As String)
                _PN_Disc25 = value
            End Set
        End Property
        Public Property PN_Disc26 As String
            Get
                If _PN_Disc26.NullOrWhiteSpace Then
                    _PN_Disc26 = "0"
                End If
                Return _PN_Disc26
            End Get
            Set(value As String)
                _PN_Disc26 = value
            End Set
        End Property
        Public Property PN_Disc27 As String
            Get
                If _PN_Disc27.NullOrWhiteSpace Then
                    _PN_Disc27 = "0"
                End If
                Return _PN_Disc27
            End Get
            Set(value As String)
                _PN_Disc27 = value
            End Set
        End Property
        Public Property PN_Disc28 As String
            Get
                If _PN_Disc28.NullOrWhiteSpace Then
                    _PN_Disc28 = "0"
                End If
                Return _PN_Disc28
            End Get
            Set(value As String)
                _PN_Disc28 = value
            End Set
        End Property
        Public Property PN_Disc29 As String
            Get
                If _PN_Disc29.NullOrWhiteSpace Then
                    _PN_Disc29 = "0"
                End If
                Return _PN_Disc29
            End Get
            Set(value As String)
                _PN_Disc29 = value
            End Set
        End Property
        ''' <summary>
        ''' PN_Disc30 ends the PN group. Like every value in this class, it reads "0" when nothing
        ''' was set, which is the same text a caller would assign for a real zero.
        ''' </summary>
        Public Property PN_Disc30 As String
            Get
                If _PN_Disc30.NullOrWhiteSpace Then
                    _PN_Disc30 = "0"
                End If
                Return _PN_Disc30
            End Get
            Set(value As String)
                _PN_Disc30 = value
            End Set
        End Property

        ''' <summary>
        ''' The TP group, with the same blank-to-"0" rule and the same write-back on read.
        ''' </summary>
        Public Property TP_Disc1 As String
            Get
                If _TP_Disc1.NullOrWhiteSpace Then
                    _TP_Disc1 = "0"
                End If
                Return _TP_Disc1
            End Get
            Set(value As String)
                ' A TP value and a PP value with the same number live in separate fields, and
                ' neither is computed from the other here. If one is meant to follow from another,
                ' the caller has to work it out before setting both.
                _TP_Disc1 = value
            End Set
        End Property
        Public Property TP_Disc2 As String
            Get
                If _TP_Disc2.NullOrWhiteSpace Then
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
                If _TP_Disc3.NullOrWhiteSpace Then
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
                If _TP_Disc4.NullOrWhiteSpace Then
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
                If _TP_Disc5.NullOrWhiteSpace Then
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
                If _TP_Disc6.NullOrWhiteSpace Then
                    _TP_Disc6 = "0"
                End If
                Return _TP_Disc6
            End Get
            Set(value As String)
                _TP_Disc6 = value
            End Set
        End Property
        Public Property TP_Disc7 As String
            Get
                If _TP_Disc7.NullOrWhiteSpace Then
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
                If _TP_Disc8.NullOrWhiteSpace Then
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
                If _TP_Disc9.NullOrWhiteSpace Then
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
                If _TP_Disc10.NullOrWhiteSpace Then
                    _TP_Disc10 = "0"
                End If
                Return _TP_Disc10
            End Get
            Set(value As String)
                _TP_Disc10 = value
            End Set
        End Property
        ''' <summary>
        ''' Whitespace-only text assigned to any value in this class, such as a single space,
        ''' becomes "0" on the next read. A caller therefore cannot force an empty cell by assigning
        ''' spaces.
        ''' </summary>
        Public Property TP_Disc11 As String
            Get
                If _TP_Disc11.NullOrWhiteSpace Then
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
                If _TP_Disc12.NullOrWhiteSpace Then
                    _TP_Disc12 = "0"
                End If
                Return _TP_Disc12
            End Get
            Set(value As String)
                _TP_Disc12 = value
            End Set
        End Property
        Public Property TP_Disc13 As String
            Get
                If _TP_Disc13.NullOrWhiteSpace Then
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
                If _TP_Disc14.NullOrWhiteSpace Then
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
                If _TP_Disc15.NullOrWhiteSpace Then
                    _TP_Disc15 = "0"
                End If
                Return _TP_Disc15
            End Get
            Set(value As String)
                _TP_Disc15 = value
            End Set
        End Property
        Public Property TP_Disc16 As String
            Get
                If _TP_Disc16.NullOrWhiteSpace Then
                    _TP_Disc16 = "0"
                End If
                Return _TP_Disc16
            End Get
            Set(value As String)
                _TP_Disc16 = value
            End Set
        End Property
        Public Property TP_Disc17 As String
            Get
                If _TP_Disc17.NullOrWhiteSpace Then
                    _TP_Disc17 = "0"
                End If
                Return _TP_Disc17
            End Get
            Set(value As String)
                _TP_Disc17 = value
            End Set
        End Property
        Public Property TP_Disc18 As String
            Get
                If _TP_Disc18.NullOrWhiteSpace Then
                    _TP_Disc18 = "0"
                End If
                Return _TP_Disc18
            End Get
            Set(value As String)
                _TP_Disc18 = value
            End Set
        End Property
        Public Property TP_Disc19 As String
            Get
                If _TP_Disc19.NullOrWhiteSpace Then
                    _TP_Disc19 = "0"
                End If
                Return _TP_Disc19
            End Get
            Set(value As String)
                _TP_Disc19 = value
            End Set
        End Property
        Public Property TP_Disc20 As String
            Get
                If _TP_Disc20.NullOrWhiteSpace Then
                    _TP_Disc20 = "0"
                End If
                Return _TP_Disc20
            End Get
            Set(value As String)
                _TP_Disc20 = value
            End Set
        End Property
        Public Property TP_Disc21 As String
            Get
                If _TP_Disc21.NullOrWhiteSpace Then
                    _TP_Disc21 = "0"
                End If
                Return _TP_Disc21
            End Get
            Set(value As String)
                _TP_Disc21 = value
            End Set
        End Property
        Public Property TP_Disc22 As String
            Get
                If _TP_Disc22.NullOrWhiteSpace Then
                    _TP_Disc22 = "0"
                End If
                Return _TP_Disc22
            End Get
            Set(value As String)
                _TP_Disc22 = value
            End Set
        End Property
        Public Property TP_Disc23 As String
            Get
                If _TP_Disc23.NullOrWhiteSpace Then
                    _TP_Disc23 = "0"
                End If
                Return _TP_Disc23
            End Get
            Set(value As String)
                _TP_Disc23 = value
            End Set
        End Property
        Public Property TP_Disc24 As String
            Get
                If _TP_Disc24.NullOrWhiteSpace Then
                    _TP_Disc24 = "0"
                End If
                Return _TP_Disc24
            End Get
            Set(value As String)
                _TP_Disc24 = value
            End Set
        End Property
        Public Property TP_Disc25 As String
            Get
                If _TP_Disc25.NullOrWhiteSpace Then
                    _TP_Disc25 = "0"
                End If
                Return _TP_Disc25
            End Get
            Set(value As String)
                _TP_Disc25 = value
            End Set
        End Property
        Public Property TP_Disc26 As String
            Get
                If _TP_Disc26.NullOrWhiteSpace Then
                    _TP_Disc26 = "0"
                End If
                Return _TP_Disc26
            End Get
            Set(value As String)
                _TP_Disc26 = value
            End Set
        End Property
        Public Property TP_Disc27 As String
            Get
                If _TP_Disc27.NullOrWhiteSpace Then
                    _TP_Disc27 = "0"
                End If
                Return _TP_Disc27
            End Get
            Set(value As String)
                _TP_Disc27 = value
            End Set
        End Property
        Public Property TP_Disc28 As String
            Get
                If _TP_Disc28.NullOrWhiteSpace Then
                    _TP_Disc28 = "0"
                End If
                Return _TP_Disc28
            End Get
            Set(value As String)
                _TP_Disc28 = value
            End Set
        End Property
        Public Property TP_Disc29 As String
            Get
                If _TP_Disc29.NullOrWhiteSpace Then
                    _TP_Disc29 = "0"
                End If
                Return _TP_Disc29
            End Get
            Set(value As String)
                _TP_Disc29 = value
            End Set
        End Property
        ''' <summary>
        ''' TP_Disc30 ends the TP group. The PP group below follows the same layout, from column 1
        ''' to column 30.
        ''' </summary>
        Public Property TP_Disc30 As String
            Get
                If _TP_Disc30.NullOrWhiteSpace Then
                    _TP_Disc30 = "0"
                End If
                Return _TP_Disc30
            End Get
            Set(value As String)
                _TP_Disc30 = value
            End Set
        End Property

        ''' <summary>
        ''' The PP group, with the same blank-to-"0" rule. The getter stores "0" and shows no sign
        ''' of a percentage format, so any such text has to come from the caller.
        ''' </summary>
        Public Property PP_Disc1 As String
            Get
                If _PP_Disc1.NullOrWhiteSpace Then
                    _PP_Disc1 = "0"
                End If
                Return _PP_Disc1
            End Get
            Set(value As String)
                ' The stored text is not parsed, so "100" and "100.0" stay different strings for
                ' any code that compares these values, even though they stand for the same number.
                _PP_Disc1 = value
            End Set
        End Property
        Public Property PP_Disc2 As String
            Get
                If _PP_Disc2.NullOrWhiteSpace Then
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
                If _PP_Disc3.NullOrWhiteSpace Then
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
                If _PP_Disc4.NullOrWhiteSpace Then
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
                If _PP_Disc5.NullOrWhiteSpace Then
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
                If _PP_Disc6.NullOrWhiteSpace Then
                    _PP_Disc6 = "0"
                End If
                Return _PP_Disc6
            End Get
            Set(value As String)
                _PP_Disc6 = value
            End Set
        End Property
        Public Property PP_Disc7 As String
            Get
                If _PP_Disc7.NullOrWhiteSpace Then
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
                If _PP_Disc8.NullOrWhiteSpace Then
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
                If _PP_Disc9.NullOrWhiteSpace Then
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
                If _PP_Disc10.NullOrWhiteSpace Then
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
                If _PP_Disc11.NullOrWhiteSpace Then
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
                If _PP_Disc12.NullOrWhiteSpace Then
                    _PP_Disc12 = "0"
                End If
                Return _PP_Disc12
            End Get
            Set(value As String)
                _PP_Disc12 = value
            End Set
        End Property
        Public Property PP_Disc13 As String
            Get
                If _PP_Disc13.NullOrWhiteSpace Then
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
                If _PP_Disc14.NullOrWhiteSpace Then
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
                If _PP_Disc15.NullOrWhiteSpace Then
                    _PP_Disc15 = "0"
                End If
                Return _PP_Disc15
            End Get
            Set(value As String)
                _PP_Disc15 = value
            End Set
        End Property
        Public Property PP_Disc16 As String
            Get
                If _PP_Disc16.NullOrWhiteSpace Then
                    _PP_Disc16 = "0"
                End If
                Return _PP_Disc16
            End Get
            Set(value As String)
                _PP_Disc16 = value
            End Set
        End Property
        Public Property PP_Disc17 As String
            Get
                If _PP_Disc17.NullOrWhiteSpace Then
                    _PP_Disc17 = "0"
                End If
                Return _PP_Disc17
            End Get
            Set(value As String)
                _PP_Disc17 = value
            End Set
        End Property
        Public Property PP_Disc18 As String
            Get
                If _PP_Disc18.NullOrWhiteSpace Then
                    _PP_Disc18 = "0"
                End If
                Return _PP_Disc18
            End Get
            Set(value As String)
                _PP_Disc18 = value
            End Set
        End Property
        Public Property PP_Disc19 As String
            Get
                If _PP_Disc19.NullOrWhiteSpace Then
                    _PP_Disc19 = "0"
                End If
                Return _PP_Disc19
            End Get
            Set(value As String)
                _PP_Disc19 = value
            End Set
        End Property
        Public Property PP_Disc20 As String
            Get
                If _PP_Disc20.NullOrWhiteSpace Then
                    _PP_Disc20 = "0"
                End If
                Return _PP_Disc20
            End Get
            Set(value As String)
                _PP_Disc20 = value
            End Set
        End Property
        Public Property PP_Disc21 As String
            Get
                If _PP_Disc21.NullOrWhiteSpace Then
                    _PP_Disc21 = "0"
                End If
                Return _PP_Disc21
            End Get
            Set(value As String)
                _PP_Disc21 = value
            End Set
        End Property
        Public Property PP_Disc22 As String
            Get
                If _PP_Disc22.NullOrWhiteSpace Then
                    _PP_Disc22 = "0"
                End If
                Return _PP_Disc22
            End Get
            Set(value As String)
                _PP_Disc22 = value
            End Set
        End Property
        Public Property PP_Disc23 As String
            Get
                If _PP_Disc23.NullOrWhiteSpace Then
                    _PP_Disc23 = "0"
                End If
                Return _PP_Disc23
            End Get
            Set(value As String)
                _PP_Disc23 = value
            End Set
        End Property
        Public Property PP_Disc24 As String
            Get
                If _PP_Disc24.NullOrWhiteSpace Then
                    _PP_Disc24 = "0"
                End If
                Return _PP_Disc24
            End Get
            Set(value As String)
                _PP_Disc24 = value
            End Set
        End Property
        Public Property PP_Disc25 As String
            Get
                If _PP_Disc25.NullOrWhiteSpace Then
                    _PP_Disc25 = "0"
                End If
                Return _PP_Disc25
            End Get
            Set(value As String)
                _PP_Disc25 = value
            End Set
        End Property
        Public Property PP_Disc26 As String
            Get
                If _PP_Disc26.NullOrWhiteSpace Then
                    _PP_Disc26 = "0"
                End If
                Return _PP_Disc26
            End Get
            Set(value As String)
                _PP_Disc26 = value
            End Set
        End Property
        Public Property PP_Disc27 As String
            Get
                If _PP_Disc27.NullOrWhiteSpace Then
                    _PP_Disc27 = "0"
                End If
                Return _PP_Disc27
            End Get
            Set(value As String)
                _PP_Disc27 = value
            End Set
        End Property
        Public Property PP_Disc28 As String
            Get
                If _PP_Disc28.NullOrWhiteSpace Then
                    _PP_Disc28 = "0"
                End If
                Return _PP_Disc28
            End Get
            Set(value As String)
                _PP_Disc28 = value
            End Set
        End Property
        Public Property PP_Disc29 As String
            Get
                If _PP_Disc29.NullOrWhiteSpace Then
                    _PP_Disc29 = "0"
                End If
                Return _PP_Disc29
            End Get
            Set(value As String)
                _PP_Disc29 = value
            End Set
        End Property
        ''' <summary>
        ''' PP_Disc30 is the last of the 120 values. A Percentagem that is never set reads "0" in
        ''' every one of them. To any reader, such an instance looks the same as one where all 120
        ''' values were set to "0".
        ''' </summary>
        Public Property PP_Disc30 As String
            Get
                If _PP_Disc30.NullOrWhiteSpace Then
                    _PP_Disc30 = "0"
                End If
                Return _PP_Disc30
            End Get
            Set(value As String)
                _PP_Disc30 = value
            End Set
        End Property
    End Class

End Class
End Namespace
