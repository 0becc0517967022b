' Holds the data for a per-student report: a list of rows, each with up to sixteen subject names
' and, for each subject and each of three periods, two grade strings stored side by side under the
' Criterio and Professor names. For every subject-period pair, a read-only flag reports when both
' strings are numeric and differ as text, so the report layer can mark those cells. Callers fill
' NotasAluno with Notas rows and set the two subject-count flags; nothing in the class computes
' the flags from the rows. No member here changes state, and every derived value is recomputed on
' each read.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core
Namespace Relatorios.Alunos.A01C
''' <summary>
''' This object is the unit handed around: the list of rows plus two Boolean flags. It inherits from
''' Construtor and adds only property storage, with no logic of its own.
''' </summary>
Public Class Formula
    Inherits Construtor
    ''' <summary>
    ''' The constructor body is empty. The new object's own state comes only from the property
    ''' initialisers below: an empty list and two flags that default to False.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Auto-property that defaults to False. Nothing in this class derives it from the Disciplina
    ''' columns. A row with, say, ten non-empty subject names leaves it False unless a caller
    ''' assigns it.
    ''' </summary>
    Public Property TemMAisde9Disciplinas() As Boolean
    ''' <summary>
    ''' Independent of the flag above. Both can be True at once, and no relation between them is
    ''' enforced here. For example, TemMAisde9Disciplinas can be True while this one is False.
    ''' </summary>
    Public Property TemMAisde6Disciplinas() As Boolean
    ''' <summary>
    ''' Created together with the object, so a new Formula has a usable empty list. Rows keep the
    ''' List's insertion order. The property has a setter, so a caller can replace the list
    ''' outright, including with Nothing; no member here checks for that.
    ''' </summary>
    Public Property NotasAluno As New List(Of Notas)
    ''' <summary>
    ''' One row per student. The sixteen subject slots are fixed columns, not a collection, so there
    ''' is no place for a seventeenth subject. Adding one means copying a whole block: the name, six
    ''' grade strings and three flags. Unused slots keep their defaults: an empty name and "--"
    ''' grades.
    ''' </summary>
    Public Class Notas
        ''' <summary>
        ''' The student identifiers are plain strings with no initialiser, so they are Nothing until
        ''' assigned. Nothing here checks their format or their uniqueness within NotasAluno, so two
        ''' rows can carry the same number.
        ''' </summary>
        Public Property NumeroMatricula As String
        Public Property NomeAluno As String
        Public Property NumeroProcesso As String
        ''' <summary>
        ''' The subject name defaults to an empty string, while the grade fields default to "--". An
        ''' empty name therefore marks an unused slot, and "--" marks a missing grade. The
        ''' NotaDiferente flags never read the name, so grades in a slot with an empty name are
        ''' still compared.
        ''' </summary>
        Public Property Disciplina1 As String = ""
        ''' <summary>
        ''' The "--" default is not numeric. Until both strings of a pair are replaced with numbers,
        ''' the matching NotaDiferente flag stays False.
        ''' </summary>
        Public Property Disciplina1_1Periodo_Criterio As String = "--"
        Public Property Disciplina1_1Periodo_Professor As String = "--"
        ''' <summary>
        ''' Returns True only when five checks all hold: both strings pass the NullOrEmpty test,
        ''' both are numeric according to IsNumeric, and the two differ as text. VB's And does not
        ''' short-circuit, so every operand is evaluated on each read, even after an earlier one has
        ''' already failed.
        ''' </summary>
        Public ReadOnly Property Disciplina1_1Periodo_NotaDiferente As Boolean
            Get
                ' Worked cases. Criterio "12" and Professor "14": both numeric, texts differ, so
                ' True. Criterio "--" (the default) and Professor "14": IsNumeric("--") is False,
                ' so False. Criterio "14" and Professor "14": the texts are equal, so False.
                Return (Not Disciplina1_1Periodo_Criterio.NullOrEmpty And Not Disciplina1_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina1_1Periodo_Criterio) And IsNumeric(Disciplina1_1Periodo_Professor) And Not Disciplina1_1Periodo_Criterio = Disciplina1_1Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' The second-period pair starts as "--"/"--" like the first. It is assigned and compared
        ''' independently, so a period can be filled while the periods around it stay at their
        ''' defaults.
        ''' </summary>
        Public Property Disciplina1_2Periodo_Criterio As String = "--"
        Public Property Disciplina1_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina1_2Periodo_NotaDiferente As Boolean
            Get
                ' The comparison is between strings, not numbers. Criterio "12" and Professor
                ' "12.0" are both numeric but unequal as text, so this returns True even though
                ' the values are numerically equal. Comparing converted values would change that
                ' outcome.
                Return (Not Disciplina1_2Periodo_Criterio.NullOrEmpty And Not Disciplina1_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina1_2Periodo_Criterio) And IsNumeric(Disciplina1_2Periodo_Professor) And Not Disciplina1_2Periodo_Criterio = Disciplina1_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina1_3Periodo_Criterio As String = "--"
        Public Property Disciplina1_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina1_3Periodo_NotaDiferente As Boolean
            Get
                ' In the same way, "08" against "8" gives True, because the leading zero makes the
                ' texts differ. Normalising grade strings before assigning them keeps such pairs
                ' from being flagged.
                Return (Not Disciplina1_3Periodo_Criterio.NullOrEmpty And Not Disciplina1_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina1_3Periodo_Criterio) And IsNumeric(Disciplina1_3Periodo_Professor) And Not Disciplina1_3Periodo_Criterio = Disciplina1_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Second subject slot. Its name, grades and flags are independent of slot 1, so a caller
        ''' may fill slot 2 while leaving slot 1 empty. Nothing here compacts or reorders the slots.
        ''' </summary>
        Public Property Disciplina2 As String = ""
        Public Property Disciplina2_1Periodo_Criterio As String = "--"
        Public Property Disciplina2_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina2_1Periodo_NotaDiferente As Boolean
            Get
                ' Each period's flag reads only its own two fields, and no flag combines periods.
                ' A difference in the first period therefore has no effect on the second or third
                ' period results.
                Return (Not Disciplina2_1Periodo_Criterio.NullOrEmpty And Not Disciplina2_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina2_1Periodo_Criterio) And IsNumeric(Disciplina2_1Periodo_Professor) And Not Disciplina2_1Periodo_Criterio = Disciplina2_1Periodo_Professor)
            End Get
        End Property
        ''' <summary>
        ''' The flag stores nothing. A new value assigned to Criterio or Professor shows up on the
        ''' very next read of the matching flag.
        ''' </summary>
        Public Property Disciplina2_2Periodo_Criterio As String = "--"
        Public Property Disciplina2_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina2_2Periodo_NotaDiferente As Boolean
            Get
                ' An empty Criterio and an empty Professor fail both the NullOrEmpty and the
                ' IsNumeric checks, so the result is False. An empty string and the "--" default
                ' both lead to False.
                Return (Not Disciplina2_2Periodo_Criterio.NullOrEmpty And Not Disciplina2_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina2_2Periodo_Criterio) And IsNumeric(Disciplina2_2Periodo_Professor) And Not Disciplina2_2Periodo_Criterio = Disciplina2_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina2_3Periodo_Criterio As String = "--"
        Public Property Disciplina2_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina2_3Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "15" and Professor "--", the Professor side is not numeric, so the
                ' result is False whatever the Criterio value. A difference is reported only when
                ' both sides hold numbers.
                Return (Not Disciplina2_3Periodo_Criterio.NullOrEmpty And Not Disciplina2_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina2_3Periodo_Criterio) And IsNumeric(Disciplina2_3Periodo_Professor) And Not Disciplina2_3Periodo_Criterio = Disciplina2_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 3 repeats the same layout: the name, then three periods, each with Criterio,
        ''' Professor and the derived flag.
        ''' </summary>
        Public Property Disciplina3 As String = ""
        Public Property Disciplina3_1Periodo_Criterio As String = "--"
        Public Property Disciplina3_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina3_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "10" and Professor "9" the result is True. The flag says only that
                ' the texts differ, not which value is greater.
                Return (Not Disciplina3_1Periodo_Criterio.NullOrEmpty And Not Disciplina3_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina3_1Periodo_Criterio) And IsNumeric(Disciplina3_1Periodo_Professor) And Not Disciplina3_1Periodo_Criterio = Disciplina3_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina3_2Periodo_Criterio As String = "--"
        Public Property Disciplina3_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina3_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina3_2Periodo_Criterio.NullOrEmpty And Not Disciplina3_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina3_2Periodo_Criterio) And IsNumeric(Disciplina3_2Periodo_Professor) And Not Disciplina3_2Periodo_Criterio = Disciplina3_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina3_3Periodo_Criterio As String = "--"
        Public Property Disciplina3_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina3_3Periodo_NotaDiferente As Boolean
            Get
                ' IsNumeric parses using the current culture's number format. Whether a string
                ' such as "12,5" counts as numeric, and so whether this flag can become True,
                ' depends on the culture the process runs under.
                Return (Not Disciplina3_3Periodo_Criterio.NullOrEmpty And Not Disciplina3_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina3_3Periodo_Criterio) And IsNumeric(Disciplina3_3Periodo_Professor) And Not Disciplina3_3Periodo_Criterio = Disciplina3_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 4. Like every slot, the name stays "" until assigned and is never consulted by the
        ''' three flags that follow.
        ''' </summary>
        Public Property Disciplina4 As String = ""
        Public Property Disciplina4_1Periodo_Criterio As String = "--"
        Public Property Disciplina4_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina4_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "abc" and Professor "abd", the texts differ but neither is
                ' numeric, so the result is False. Non-numeric entries such as letter marks are
                ' never flagged.
                Return (Not Disciplina4_1Periodo_Criterio.NullOrEmpty And Not Disciplina4_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina4_1Periodo_Criterio) And IsNumeric(Disciplina4_1Periodo_Professor) And Not Disciplina4_1Periodo_Criterio = Disciplina4_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina4_2Periodo_Criterio As String = "--"
        Public Property Disciplina4_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina4_2Periodo_NotaDiferente As Boolean
            Get
                ' The expression checks both sides for numbers before the final inequality, so two
                ' equal non-numeric strings (for example "--" and "--") and two unequal ones give
                ' the same False result.
                Return (Not Disciplina4_2Periodo_Criterio.NullOrEmpty And Not Disciplina4_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina4_2Periodo_Criterio) And IsNumeric(Disciplina4_2Periodo_Professor) And Not Disciplina4_2Periodo_Criterio = Disciplina4_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina4_3Periodo_Criterio As String = "--"
        Public Property Disciplina4_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina4_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina4_3Periodo_Criterio.NullOrEmpty And Not Disciplina4_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina4_3Periodo_Criterio) And IsNumeric(Disciplina4_3Periodo_Professor) And Not Disciplina4_3Periodo_Criterio = Disciplina4_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 5. Its grade defaults match the other slots, so a row built without touching slot 5
        ''' reports False on all three of its flags.
        ''' </summary>
        Public Property Disciplina5 As String = ""
        Public Property Disciplina5_1Periodo_Criterio As String = "--"
        Public Property Disciplina5_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina5_1Periodo_NotaDiferente As Boolean
            Get
                ' The grade text is compared exactly as stored. Surrounding whitespace or a
                ' different decimal notation on one side can make otherwise matching grades differ
                ' as text.
                Return (Not Disciplina5_1Periodo_Criterio.NullOrEmpty And Not Disciplina5_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina5_1Periodo_Criterio) And IsNumeric(Disciplina5_1Periodo_Professor) And Not Disciplina5_1Periodo_Criterio = Disciplina5_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina5_2Periodo_Criterio As String = "--"
        Public Property Disciplina5_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina5_2Periodo_NotaDiferente As Boolean
            Get
                ' For Criterio "7" and Professor "7", every check passes except the last, so the
                ' result is False. This is the expected state when both sources agree.
                Return (Not Disciplina5_2Periodo_Criterio.NullOrEmpty And Not Disciplina5_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina5_2Periodo_Criterio) And IsNumeric(Disciplina5_2Periodo_Professor) And Not Disciplina5_2Periodo_Criterio = Disciplina5_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina5_3Periodo_Criterio As String = "--"
        Public Property Disciplina5_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina5_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina5_3Periodo_Criterio.NullOrEmpty And Not Disciplina5_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina5_3Periodo_Criterio) And IsNumeric(Disciplina5_3Periodo_Professor) And Not Disciplina5_3Periodo_Criterio = Disciplina5_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 6. Whether a row actually uses six or more slots is not checked against
        ''' TemMAisde6Disciplinas; the two are kept consistent only by whoever fills them.
        ''' </summary>
        Public Property Disciplina6 As String = ""
        Public Property Disciplina6_1Periodo_Criterio As String = "--"
        Public Property Disciplina6_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina6_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "-3" and Professor "3", both are numeric to IsNumeric and the
                ' texts differ, so the result is True. No range check restricts grades to any
                ' scale.
                Return (Not Disciplina6_1Periodo_Criterio.NullOrEmpty And Not Disciplina6_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina6_1Periodo_Criterio) And IsNumeric(Disciplina6_1Periodo_Professor) And Not Disciplina6_1Periodo_Criterio = Disciplina6_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina6_2Periodo_Criterio As String = "--"
        Public Property Disciplina6_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina6_2Periodo_NotaDiferente As Boolean
            Get
                ' Nothing bounds the values: "100" against "99" is flagged exactly like "10"
                ' against "9", because only numeric form and textual inequality are tested.
                Return (Not Disciplina6_2Periodo_Criterio.NullOrEmpty And Not Disciplina6_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina6_2Periodo_Criterio) And IsNumeric(Disciplina6_2Periodo_Professor) And Not Disciplina6_2Periodo_Criterio = Disciplina6_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina6_3Periodo_Criterio As String = "--"
        Public Property Disciplina6_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina6_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina6_3Periodo_Criterio.NullOrEmpty And Not Disciplina6_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina6_3Periodo_Criterio) And IsNumeric(Disciplina6_3Periodo_Professor) And Not Disciplina6_3Periodo_Criterio = Disciplina6_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 7 follows the same pattern. Its three flags are separate read-only properties, so
        ''' code that needs all flags for a row must read each one by name.
        ''' </summary>
        Public Property Disciplina7 As String = ""
        Public Property Disciplina7_1Periodo_Criterio As String = "--"
        Public Property Disciplina7_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina7_1Periodo_NotaDiferente As Boolean
            Get
                ' The result is recomputed on every read and never cached, so repeated reads
                ' during report rendering cost five checks each time but always reflect the
                ' current strings.
                Return (Not Disciplina7_1Periodo_Criterio.NullOrEmpty And Not Disciplina7_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina7_1Periodo_Criterio) And IsNumeric(Disciplina7_1Periodo_Professor) And Not Disciplina7_1Periodo_Criterio = Disciplina7_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina7_2Periodo_Criterio As String = "--"
        Public Property Disciplina7_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina7_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina7_2Periodo_Criterio.NullOrEmpty And Not Disciplina7_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina7_2Periodo_Criterio) And IsNumeric(Disciplina7_2Periodo_Professor) And Not Disciplina7_2Periodo_Criterio = Disciplina7_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina7_3Periodo_Criterio As String = "--"
        Public Property Disciplina7_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina7_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina7_3Periodo_Criterio.NullOrEmpty And Not Disciplina7_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina7_3Periodo_Criterio) And IsNumeric(Disciplina7_3Periodo_Professor) And Not Disciplina7_3Periodo_Criterio = Disciplina7_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 8. Its Criterio and Professor fields are independent settable strings, so either
        ''' side may be filled first; the flag stays False until both are numeric.
        ''' </summary>
        Public Property Disciplina8 As String = ""
        Public Property Disciplina8_1Periodo_Criterio As String = "--"
        Public Property Disciplina8_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina8_1Periodo_NotaDiferente As Boolean
            Get
                ' The Criterio-before-Professor order of the operands does not matter to the
                ' result: swapping the two values gives the same Boolean, since each test applies
                ' to both sides equally.
                Return (Not Disciplina8_1Periodo_Criterio.NullOrEmpty And Not Disciplina8_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina8_1Periodo_Criterio) And IsNumeric(Disciplina8_1Periodo_Professor) And Not Disciplina8_1Periodo_Criterio = Disciplina8_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina8_2Periodo_Criterio As String = "--"
        Public Property Disciplina8_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina8_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina8_2Periodo_Criterio.NullOrEmpty And Not Disciplina8_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina8_2Periodo_Criterio) And IsNumeric(Disciplina8_2Periodo_Professor) And Not Disciplina8_2Periodo_Criterio = Disciplina8_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina8_3Periodo_Criterio As String = "--"
        Public Property Disciplina8_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina8_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina8_3Periodo_Criterio.NullOrEmpty And Not Disciplina8_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina8_3Periodo_Criterio) And IsNumeric(Disciplina8_3Periodo_Professor) And Not Disciplina8_3Periodo_Criterio = Disciplina8_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 9, the last slot at or below the count named by TemMAisde9Disciplinas. The property
        ''' count itself does not change with that flag; all sixteen slots exist on every row.
        ''' </summary>
        Public Property Disciplina9 As String = ""
        Public Property Disciplina9_1Periodo_Criterio As String = "--"
        Public Property Disciplina9_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina9_1Periodo_NotaDiferente As Boolean
            Get
                ' Criterio "5" with Professor "5.00" gives True, while Criterio "5" with Professor
                ' "5" gives False. Only an exact text match suppresses the flag.
                Return (Not Disciplina9_1Periodo_Criterio.NullOrEmpty And Not Disciplina9_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina9_1Periodo_Criterio) And IsNumeric(Disciplina9_1Periodo_Professor) And Not Disciplina9_1Periodo_Criterio = Disciplina9_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina9_2Periodo_Criterio As String = "--"
        Public Property Disciplina9_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina9_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina9_2Periodo_Criterio.NullOrEmpty And Not Disciplina9_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina9_2Periodo_Criterio) And IsNumeric(Disciplina9_2Periodo_Professor) And Not Disciplina9_2Periodo_Criterio = Disciplina9_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina9_3Periodo_Criterio As String = "--"
        Public Property Disciplina9_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina9_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina9_3Periodo_Criterio.NullOrEmpty And Not Disciplina9_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina9_3Periodo_Criterio) And IsNumeric(Disciplina9_3Periodo_Professor) And Not Disciplina9_3Periodo_Criterio = Disciplina9_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 10 onward carries two-digit indices in the names. The layout is the same as the
        ''' earlier slots, so code that builds property names from an index must handle both one-
        ''' and two-digit forms.
        ''' </summary>
        Public Property Disciplina10 As String = ""
        Public Property Disciplina10_1Periodo_Criterio As String = "--"
        Public Property Disciplina10_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina10_1Periodo_NotaDiferente As Boolean
            Get
                ' As in all slots, a pair with one side still at "--" reports False. A missing
                ' grade on either side is never treated as a disagreement.
                Return (Not Disciplina10_1Periodo_Criterio.NullOrEmpty And Not Disciplina10_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina10_1Periodo_Criterio) And IsNumeric(Disciplina10_1Periodo_Professor) And Not Disciplina10_1Periodo_Criterio = Disciplina10_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina10_2Periodo_Criterio As String = "--"
        Public Property Disciplina10_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina10_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina10_2Periodo_Criterio.NullOrEmpty And Not Disciplina10_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina10_2Periodo_Criterio) And IsNumeric(Disciplina10_2Periodo_Professor) And Not Disciplina10_2Periodo_Criterio = Disciplina10_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina10_3Periodo_Criterio As String = "--"
        Public Property Disciplina10_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina10_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina10_3Periodo_Criterio.NullOrEmpty And Not Disciplina10_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina10_3Periodo_Criterio) And IsNumeric(Disciplina10_3Periodo_Professor) And Not Disciplina10_3Periodo_Criterio = Disciplina10_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 11. As with every slot, an unused slot still holds three period pairs at "--", so
        ''' its flags read False rather than being absent.
        ''' </summary>
        Public Property Disciplina11 As String = ""
        Public Property Disciplina11_1Periodo_Criterio As String = "--"
        Public Property Disciplina11_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina11_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "0" and Professor "0.0", both are numeric but differ as text, so
                ' the result is True. Zero receives no special treatment.
                Return (Not Disciplina11_1Periodo_Criterio.NullOrEmpty And Not Disciplina11_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina11_1Periodo_Criterio) And IsNumeric(Disciplina11_1Periodo_Professor) And Not Disciplina11_1Periodo_Criterio = Disciplina11_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina11_2Periodo_Criterio As String = "--"
        Public Property Disciplina11_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina11_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina11_2Periodo_Criterio.NullOrEmpty And Not Disciplina11_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina11_2Periodo_Criterio) And IsNumeric(Disciplina11_2Periodo_Professor) And Not Disciplina11_2Periodo_Criterio = Disciplina11_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina11_3Periodo_Criterio As String = "--"
        Public Property Disciplina11_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina11_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina11_3Periodo_Criterio.NullOrEmpty And Not Disciplina11_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina11_3Periodo_Criterio) And IsNumeric(Disciplina11_3Periodo_Professor) And Not Disciplina11_3Periodo_Criterio = Disciplina11_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 12 has the same defaults. Code that reads a row cannot distinguish "never assigned"
        ''' from "explicitly set to --", since both hold the same string.
        ''' </summary>
        Public Property Disciplina12 As String = ""
        Public Property Disciplina12_1Periodo_Criterio As String = "--"
        Public Property Disciplina12_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina12_1Periodo_NotaDiferente As Boolean
            Get
                ' The check never changes either string. A flagged pair keeps both original values
                ' for display side by side.
                Return (Not Disciplina12_1Periodo_Criterio.NullOrEmpty And Not Disciplina12_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina12_1Periodo_Criterio) And IsNumeric(Disciplina12_1Periodo_Professor) And Not Disciplina12_1Periodo_Criterio = Disciplina12_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina12_2Periodo_Criterio As String = "--"
        Public Property Disciplina12_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina12_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina12_2Periodo_Criterio.NullOrEmpty And Not Disciplina12_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina12_2Periodo_Criterio) And IsNumeric(Disciplina12_2Periodo_Professor) And Not Disciplina12_2Periodo_Criterio = Disciplina12_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina12_3Periodo_Criterio As String = "--"
        Public Property Disciplina12_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina12_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina12_3Periodo_Criterio.NullOrEmpty And Not Disciplina12_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina12_3Periodo_Criterio) And IsNumeric(Disciplina12_3Periodo_Professor) And Not Disciplina12_3Periodo_Criterio = Disciplina12_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 13. Its fields start at the same defaults as every other slot, and no code here
        ''' copies values between slots.
        ''' </summary>
        Public Property Disciplina13 As String = ""
        Public Property Disciplina13_1Periodo_Criterio As String = "--"
        Public Property Disciplina13_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina13_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "13" and Professor "31", both are numeric and the texts differ, so
                ' the result is True. Like every pair, it is judged only on its own two strings.
                Return (Not Disciplina13_1Periodo_Criterio.NullOrEmpty And Not Disciplina13_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina13_1Periodo_Criterio) And IsNumeric(Disciplina13_1Periodo_Professor) And Not Disciplina13_1Periodo_Criterio = Disciplina13_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina13_2Periodo_Criterio As String = "--"
        Public Property Disciplina13_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina13_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina13_2Periodo_Criterio.NullOrEmpty And Not Disciplina13_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina13_2Periodo_Criterio) And IsNumeric(Disciplina13_2Periodo_Professor) And Not Disciplina13_2Periodo_Criterio = Disciplina13_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina13_3Periodo_Criterio As String = "--"
        Public Property Disciplina13_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina13_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina13_3Periodo_Criterio.NullOrEmpty And Not Disciplina13_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina13_3Periodo_Criterio) And IsNumeric(Disciplina13_3Periodo_Professor) And Not Disciplina13_3Periodo_Criterio = Disciplina13_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 14. Its three periods are filled and read independently, just like those of the
        ''' earlier slots.
        ''' </summary>
        Public Property Disciplina14 As String = ""
        Public Property Disciplina14_1Periodo_Criterio As String = "--"
        Public Property Disciplina14_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina14_1Periodo_NotaDiferente As Boolean
            Get
                ' An empty name in this slot does not stop the flag. Numeric, differing grades
                ' here report True even when Disciplina14 is "".
                Return (Not Disciplina14_1Periodo_Criterio.NullOrEmpty And Not Disciplina14_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina14_1Periodo_Criterio) And IsNumeric(Disciplina14_1Periodo_Professor) And Not Disciplina14_1Periodo_Criterio = Disciplina14_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina14_2Periodo_Criterio As String = "--"
        Public Property Disciplina14_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina14_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina14_2Periodo_Criterio.NullOrEmpty And Not Disciplina14_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina14_2Periodo_Criterio) And IsNumeric(Disciplina14_2Periodo_Professor) And Not Disciplina14_2Periodo_Criterio = Disciplina14_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina14_3Periodo_Criterio As String = "--"
        Public Property Disciplina14_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina14_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina14_3Periodo_Criterio.NullOrEmpty And Not Disciplina14_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina14_3Periodo_Criterio) And IsNumeric(Disciplina14_3Periodo_Professor) And Not Disciplina14_3Periodo_Criterio = Disciplina14_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 15, the second-to-last fixed slot in the row.
        ''' </summary>
        Public Property Disciplina15 As String = ""
        Public Property Disciplina15_1Periodo_Criterio As String = "--"
        Public Property Disciplina15_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina15_1Periodo_NotaDiferente As Boolean
            Get
                ' With Criterio "9" and Professor "09", the leading zero makes the texts differ,
                ' so the result is True.
                Return (Not Disciplina15_1Periodo_Criterio.NullOrEmpty And Not Disciplina15_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina15_1Periodo_Criterio) And IsNumeric(Disciplina15_1Periodo_Professor) And Not Disciplina15_1Periodo_Criterio = Disciplina15_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina15_2Periodo_Criterio As String = "--"
        Public Property Disciplina15_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina15_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina15_2Periodo_Criterio.NullOrEmpty And Not Disciplina15_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina15_2Periodo_Criterio) And IsNumeric(Disciplina15_2Periodo_Professor) And Not Disciplina15_2Periodo_Criterio = Disciplina15_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina15_3Periodo_Criterio As String = "--"
        Public Property Disciplina15_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina15_3Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina15_3Periodo_Criterio.NullOrEmpty And Not Disciplina15_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina15_3Periodo_Criterio) And IsNumeric(Disciplina15_3Periodo_Professor) And Not Disciplina15_3Periodo_Criterio = Disciplina15_3Periodo_Professor)
            End Get
        End Property

        ''' <summary>
        ''' Slot 16 is the last one. A row has no storage for any subject beyond it.
        ''' </summary>
        Public Property Disciplina16 As String = ""
        Public Property Disciplina16_1Periodo_Criterio As String = "--"
        Public Property Disciplina16_1Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina16_1Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina16_1Periodo_Criterio.NullOrEmpty And Not Disciplina16_1Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina16_1Periodo_Criterio) And IsNumeric(Disciplina16_1Periodo_Professor) And Not Disciplina16_1Periodo_Criterio = Disciplina16_1Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina16_2Periodo_Criterio As String = "--"
        Public Property Disciplina16_2Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina16_2Periodo_NotaDiferente As Boolean
            Get
                Return (Not Disciplina16_2Periodo_Criterio.NullOrEmpty And Not Disciplina16_2Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina16_2Periodo_Criterio) And IsNumeric(Disciplina16_2Periodo_Professor) And Not Disciplina16_2Periodo_Criterio = Disciplina16_2Periodo_Professor)
            End Get
        End Property
        Public Property Disciplina16_3Periodo_Criterio As String = "--"
        Public Property Disciplina16_3Periodo_Professor As String = "--"
        Public ReadOnly Property Disciplina16_3Periodo_NotaDiferente As Boolean
            Get
                ' This is the final flag in the row. It behaves like the others: it returns True
                ' only when both third-period strings for slot 16 are numeric and differ as text.
                Return (Not Disciplina16_3Periodo_Criterio.NullOrEmpty And Not Disciplina16_3Periodo_Professor.NullOrEmpty And IsNumeric(Disciplina16_3Periodo_Criterio) And IsNumeric(Disciplina16_3Periodo_Professor) And Not Disciplina16_3Periodo_Criterio = Disciplina16_3Periodo_Professor)
            End Get
        End Property
    End Class

End Class
End Namespace
