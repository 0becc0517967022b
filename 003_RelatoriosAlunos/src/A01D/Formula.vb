Imports MilaLia.Core.Extensions.StringExt

Namespace Relatorios.Alunos.A01D
    ''' <summary>
    ''' Report data for this layout. Each student is one entry in NotasAluno. Only that list and
    ''' TemMAisde9Disciplinas are declared here.
    ''' </summary>
    Public Class Formula
        Inherits Construtor

        ''' <summary>
        ''' A plain flag that nothing in this class sets or reads. Whoever fills NotasAluno has to
        ''' set it. It does not change with how many DisciplinaN names are filled.
        ''' </summary>
        Public Property TemMAisde9Disciplinas As Boolean
        ''' <summary>
        ''' Starts as an empty list, not Nothing, so a report with no students enumerates zero rows.
        ''' </summary>
        Public Property NotasAluno As New List(Of Notas)

        ''' <summary>
        ''' One flat record per student: identity fields, then sixteen fixed subject slots with
        ''' three terms each. That gives 48 groups of Criterio, Professor, Nota and NotaDiferente.
        ''' There is no collection behind the slots, so a student with a seventeenth subject has
        ''' nowhere to put it. Every mark is held as text, so non-numeric entries can be stored and
        ''' shown as they are.
        ''' </summary>
        Public Class Notas
            ''' <summary>
            ''' The three identity fields have no initial value and stay Nothing until assigned. The
            ''' subject fields start as "" or "--" instead.
            ''' </summary>
            Public Property NumeroMatricula As String
            ''' <summary>
            ''' Nothing in Notas reads the student's name. The subject slots keep their "" and "--"
            ''' defaults, and every NotaDiferente flag gives the same result whatever this holds. So
            ''' a record can carry a name with no marks at all, or marks with no name.
            ''' </summary>
            Public Property NomeAluno As String
            ''' <summary>
            ''' Stored as text, so whatever is assigned, leading zeros included, is kept exactly as
            ''' given. No property in this class compares or checks it, so two entries in NotasAluno
            ''' with the same value are neither told apart nor merged here.
            ''' </summary>
            Public Property NumeroProcesso As String
            ''' <summary>
            ''' A slot that is never filled keeps this empty name and "--" in all three of its
            ''' marks. So an unused slot shows placeholders and never raises a difference flag.
            ''' </summary>
            Public Property Disciplina1 As String = ""
            ''' <summary>
            ''' "--" is the placeholder for a mark that is not there. It is not numeric, so any flag
            ''' that reads it stays False until a real number is stored in both the Criterio and
            ''' Professor fields of that term.
            ''' </summary>
            Public Property Disciplina1_1Periodo_Criterio As String = "--"
            ''' <summary>
            ''' This is the right-hand operand of the term 1 test, and the test is symmetric.
            ''' Criterio "12" with Professor "14" gives True, and so does Criterio "14" with
            ''' Professor "12", so which field receives which mark does not change the flag.
            ''' </summary>
            Public Property Disciplina1_1Periodo_Professor As String = "--"
            ''' <summary>
            ''' The final mark is stored and shown, but no flag reads it. A Nota that disagrees with
            ''' both the criteria mark and the teacher's mark does not raise NotaDiferente.
            ''' </summary>
            Public Property Disciplina1_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' True only when both the criteria mark and the teacher's mark are present, both pass
            ''' IsNumeric, and their text differs. With Criterio "12" and Professor "14" the result
            ''' is True. With "12" and "12" it is False. With "--" and "14" it is False, because
            ''' "--" is not numeric. A missing or placeholder mark is never reported as a
            ''' difference. It is computed on every read and nothing is cached, so it always
            ''' reflects the current field values. All 48 NotaDiferente properties below follow this
            ''' same rule, each reading only its own subject and term.
            ''' </summary>
            Public ReadOnly Property Disciplina1_1Periodo_NotaDiferente As Boolean
                Get
                    ' Visual Basic's And does not short-circuit. IsNumeric still runs when a mark
                    ' is empty, so the NullOrEmpty checks do not keep it from being called. Only
                    ' the combined result depends on all five conditions. The last test compares
                    ' the strings, not the numbers they hold. "14" and "14.0", or "14" and " 14",
                    ' all pass IsNumeric, yet they differ as text, so the flag is True even though
                    ' the values are equal.
                    Return (
                        Not NullOrEmpty(Disciplina1_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina1_1Periodo_Professor) _
                        And IsNumeric(Disciplina1_1Periodo_Criterio) _
                        And IsNumeric(Disciplina1_1Periodo_Professor) _
                        And Disciplina1_1Periodo_Criterio <> Disciplina1_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Second term of slot 1. Its flag reads only the second-term pair. A mismatch in the
            ''' first term does not carry over here, and the reverse holds too.
            ''' </summary>
            Public Property Disciplina1_2Periodo_Criterio As String = "--"
            ''' <summary>
            ''' Starts at "--" on its own. Filling the first-term teacher's mark does not touch this
            ''' field, so a student graded only in term 1 keeps placeholders here and reads False
            ''' for the term 2 flag.
            ''' </summary>
            Public Property Disciplina1_2Periodo_Professor As String = "--"
            ''' <summary>
            ''' Nothing derives this value from the two marks beside it. It holds exactly the text
            ''' assigned, so with Criterio "12" and Professor "14" it stays "--" until a value is
            ''' stored in it directly.
            ''' </summary>
            Public Property Disciplina1_2Periodo_Nota As String = "--"
            ''' <summary>
            ''' Example: Criterio "15" with Professor "" gives False. The empty text fails
            ''' IsNumeric, so a cleared teacher's mark reads as no difference rather than as a
            ''' mismatch with 15.
            ''' </summary>
            Public ReadOnly Property Disciplina1_2Periodo_NotaDiferente As Boolean
                Get
                    ' Not binds more tightly than And, so each Not negates only its own
                    ' NullOrEmpty call and not the rest of the chain. The expression is True only
                    ' when all five parts are True, and any single False part makes the whole
                    ' result False.
                    Return (
                        Not NullOrEmpty(Disciplina1_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina1_2Periodo_Professor) _
                        And IsNumeric(Disciplina1_2Periodo_Criterio) _
                        And IsNumeric(Disciplina1_2Periodo_Professor) _
                        And Disciplina1_2Periodo_Criterio <> Disciplina1_2Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Third term of slot 1. It has the same placeholder defaults and the same comparison
            ''' rule as the first two terms.
            ''' </summary>
            Public Property Disciplina1_3Periodo_Criterio As String = "--"
            ''' <summary>
            ''' Text such as "-3" passes IsNumeric, so negative marks are compared like any other.
            ''' Professor "-3" against Criterio "3" gives True. No check limits marks to a range or
            ''' to positive values.
            ''' </summary>
            Public Property Disciplina1_3Periodo_Professor As String = "--"
            ''' <summary>
            ''' Kept apart from the flag. A term can show a Nota of "--" while Criterio and
            ''' Professor both hold numbers that differ, and the flag for that term is then True.
            ''' </summary>
            Public Property Disciplina1_3Periodo_Nota As String = "--"
            ''' <summary>
            ''' The &lt;&gt; test follows whatever Option Compare setting the project uses, since
            ''' this file declares none. Under the default binary compare, two strings must match
            ''' character for character to count as equal.
            ''' </summary>
            Public ReadOnly Property Disciplina1_3Periodo_NotaDiferente As Boolean
                Get
                    ' Each continued line ends with " _" because the next line starts with And.
                    ' Visual Basic's implicit line continuation applies after an operator at the
                    ' end of a line, not before one at the start, so removing the marks breaks the
                    ' expression.
                    Return (
                        Not NullOrEmpty(Disciplina1_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina1_3Periodo_Professor) _
                        And IsNumeric(Disciplina1_3Periodo_Criterio) _
                        And IsNumeric(Disciplina1_3Periodo_Professor) _
                        And Disciplina1_3Periodo_Criterio <> Disciplina1_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Which subject sits in slot 2 is whatever name is stored here. The slot number is a
            ''' position in the record, not a fixed subject. The three terms below reuse the layout
            ''' and flag rule of slot 1.
            ''' </summary>
            Public Property Disciplina2 As String = ""
            ''' <summary>
            ''' The left-hand operand of the slot 2, term 1 test. No range is checked here. Criterio
            ''' "1000" against Professor "999" gives True, so values beyond any grading scale are
            ''' stored and compared like the rest.
            ''' </summary>
            Public Property Disciplina2_1Periodo_Criterio As String = "--"
            ''' <summary>
            ''' Filled independently of Criterio. Storing the teacher's mark before the criteria
            ''' mark is allowed. The flag reads False until the second numeric value arrives.
            ''' </summary>
            Public Property Disciplina2_1Periodo_Professor As String = "--"
            Public Property Disciplina2_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' On a newly created Notas, both marks of every term are "--". So this flag and every
            ''' other NotaDiferente read False until both fields of a term hold numeric text.
            ''' </summary>
            Public ReadOnly Property Disciplina2_1Periodo_NotaDiferente As Boolean
                Get
                    ' The five conditions are evaluated again on every read. A report that reads
                    ' all 48 flags of one student evaluates 48 times 5, that is 240 conditions,
                    ' for that student alone.
                    Return (
                        Not NullOrEmpty(Disciplina2_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina2_1Periodo_Professor) _
                        And IsNumeric(Disciplina2_1Periodo_Criterio) _
                        And IsNumeric(Disciplina2_1Periodo_Professor) _
                        And Disciplina2_1Periodo_Criterio <> Disciplina2_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' IsNumeric follows the number format of the current culture. Whether text such as
            ''' "12,5" or "12.5" passes can depend on the machine's settings, so the same record can
            ''' give different flags on machines with different cultures.
            ''' </summary>
            Public Property Disciplina2_2Periodo_Criterio As String = "--"
            Public Property Disciplina2_2Periodo_Professor As String = "--"
            Public Property Disciplina2_2Periodo_Nota As String = "--"
            ''' <summary>
            ''' The flag pairs only the two marks of its own term. A term 2 Criterio equal to the
            ''' term 1 Professor, or to any other field of the record, has no effect on it.
            ''' </summary>
            Public ReadOnly Property Disciplina2_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina2_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina2_2Periodo_Professor) _
                        And IsNumeric(Disciplina2_2Periodo_Criterio) _
                        And IsNumeric(Disciplina2_2Periodo_Professor) _
                        And Disciplina2_2Periodo_Criterio <> Disciplina2_2Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Each New Notas starts from these defaults. If one instance is reused for a second
            ''' student, every field the second student's data does not overwrite keeps its old
            ''' value, including marks in slots the second student does not use.
            ''' </summary>
            Public Property Disciplina2_3Periodo_Criterio As String = "--"
            Public Property Disciplina2_3Periodo_Professor As String = "--"
            Public Property Disciplina2_3Periodo_Nota As String = "--"
            ''' <summary>
            ''' ReadOnly with only a Get, so no caller can set it directly. To change what it
            ''' reports for this term, change Disciplina2_3Periodo_Criterio or
            ''' Disciplina2_3Periodo_Professor.
            ''' </summary>
            Public ReadOnly Property Disciplina2_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina2_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina2_3Periodo_Professor) _
                        And IsNumeric(Disciplina2_3Periodo_Criterio) _
                        And IsNumeric(Disciplina2_3Periodo_Professor) _
                        And Disciplina2_3Periodo_Criterio <> Disciplina2_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Slot 3. Its fields are independent of every other slot. Filling slots out of order
            ''' leaves the skipped ones at "" and "--".
            ''' </summary>
            Public Property Disciplina3 As String = ""
            ''' <summary>
            ''' Example: Criterio "abc" with Professor "12" gives False. Text that fails IsNumeric
            ''' in either field hides any difference, just as the "--" placeholder does.
            ''' </summary>
            Public Property Disciplina3_1Periodo_Criterio As String = "--"
            Public Property Disciplina3_1Periodo_Professor As String = "--"
            Public Property Disciplina3_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' The flag does not read Disciplina3. Marks "8" and "9" in this term give True even
            ''' while the slot name is still "", so a flag can be raised on a slot that has no
            ''' subject name.
            ''' </summary>
            Public ReadOnly Property Disciplina3_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina3_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina3_1Periodo_Professor) _
                        And IsNumeric(Disciplina3_1Periodo_Criterio) _
                        And IsNumeric(Disciplina3_1Periodo_Professor) _
                        And Disciplina3_1Periodo_Criterio <> Disciplina3_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' A mark can be replaced any number of times. Only the latest text counts, and no
            ''' earlier value is kept anywhere in Notas, so the flag always compares the two most
            ''' recent assignments.
            ''' </summary>
            Public Property Disciplina3_2Periodo_Criterio As String = "--"
            Public Property Disciplina3_2Periodo_Professor As String = "--"
            Public Property Disciplina3_2Periodo_Nota As String = "--"
            ''' <summary>
            ''' Example: Criterio "10" with Professor "10" passes the first four conditions and
            ''' fails only the last, because the texts are equal, so the flag is False.
            ''' </summary>
            Public ReadOnly Property Disciplina3_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina3_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina3_2Periodo_Professor) _
                        And IsNumeric(Disciplina3_2Periodo_Criterio) _
                        And IsNumeric(Disciplina3_2Periodo_Professor) _
                        And Disciplina3_2Periodo_Criterio <> Disciplina3_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina3_3Periodo_Criterio As String = "--"
            Public Property Disciplina3_3Periodo_Professor As String = "--"
            Public Property Disciplina3_3Periodo_Nota As String = "--"
            ''' <summary>
            ''' Trace with Criterio "9" and Professor "--". Both are non-empty and "9" passes
            ''' IsNumeric, but "--" fails it. The fourth condition is therefore False, and so is the
            ''' result, even though the two texts differ.
            ''' </summary>
            Public ReadOnly Property Disciplina3_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina3_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina3_3Periodo_Professor) _
                        And IsNumeric(Disciplina3_3Periodo_Criterio) _
                        And IsNumeric(Disciplina3_3Periodo_Professor) _
                        And Disciplina3_3Periodo_Criterio <> Disciplina3_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Starts as "", not Nothing. Code that reads the name of an unused slot, for example
            ''' to test its length, gets a string object instead of a null reference.
            ''' </summary>
            Public Property Disciplina4 As String = ""
            ''' <summary>
            ''' Setting a mark back to "--" clears the flag on the next read. With Criterio "12" and
            ''' Professor "14" it reads True, and after Criterio is set to "--" it reads False
            ''' again.
            ''' </summary>
            Public Property Disciplina4_1Periodo_Criterio As String = "--"
            Public Property Disciplina4_1Periodo_Professor As String = "--"
            ''' <summary>
            ''' Assigning Nothing here replaces the "--" default. No flag depends on this field, so
            ''' the change only affects what a reader of the field gets for this term.
            ''' </summary>
            Public Property Disciplina4_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina4_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina4_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina4_1Periodo_Professor) _
                        And IsNumeric(Disciplina4_1Periodo_Criterio) _
                        And IsNumeric(Disciplina4_1Periodo_Professor) _
                        And Disciplina4_1Periodo_Criterio <> Disciplina4_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina4_2Periodo_Criterio As String = "--"
            Public Property Disciplina4_2Periodo_Professor As String = "--"
            Public Property Disciplina4_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina4_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina4_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina4_2Periodo_Professor) _
                        And IsNumeric(Disciplina4_2Periodo_Criterio) _
                        And IsNumeric(Disciplina4_2Periodo_Professor) _
                        And Disciplina4_2Periodo_Criterio <> Disciplina4_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina4_3Periodo_Criterio As String = "--"
            Public Property Disciplina4_3Periodo_Professor As String = "--"
            Public Property Disciplina4_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina4_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina4_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina4_3Periodo_Professor) _
                        And IsNumeric(Disciplina4_3Periodo_Criterio) _
                        And IsNumeric(Disciplina4_3Periodo_Professor) _
                        And Disciplina4_3Periodo_Criterio <> Disciplina4_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' No property keeps a count of filled slots. Counting a student's subjects means
            ''' checking each of the sixteen names against "". By that test, a slot with a name but
            ''' only "--" marks still counts as filled.
            ''' </summary>
            Public Property Disciplina5 As String = ""
            ''' <summary>
            ''' There is no required order among a term's fields. Criterio, Professor and Nota can
            ''' be set in any sequence, and the flag always uses whatever the two marks hold at the
            ''' moment it is read.
            ''' </summary>
            Public Property Disciplina5_1Periodo_Criterio As String = "--"
            Public Property Disciplina5_1Periodo_Professor As String = "--"
            Public Property Disciplina5_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' Same rule as slot 1. Criterio "7" with Professor "6" gives True. Criterio "7" with
            ''' Professor "--" gives False, since only one of the marks is numeric.
            ''' </summary>
            Public ReadOnly Property Disciplina5_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina5_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina5_1Periodo_Professor) _
                        And IsNumeric(Disciplina5_1Periodo_Criterio) _
                        And IsNumeric(Disciplina5_1Periodo_Professor) _
                        And Disciplina5_1Periodo_Criterio <> Disciplina5_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina5_2Periodo_Criterio As String = "--"
            Public Property Disciplina5_2Periodo_Professor As String = "--"
            Public Property Disciplina5_2Periodo_Nota As String = "--"
            ''' <summary>
            ''' A False flag has two meanings: the marks agree, or at least one mark is missing or
            ''' non-numeric. A report that must tell these cases apart has to inspect Criterio and
            ''' Professor itself.
            ''' </summary>
            Public ReadOnly Property Disciplina5_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina5_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina5_2Periodo_Professor) _
                        And IsNumeric(Disciplina5_2Periodo_Criterio) _
                        And IsNumeric(Disciplina5_2Periodo_Professor) _
                        And Disciplina5_2Periodo_Criterio <> Disciplina5_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina5_3Periodo_Criterio As String = "--"
            Public Property Disciplina5_3Periodo_Professor As String = "--"
            Public Property Disciplina5_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina5_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina5_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina5_3Periodo_Professor) _
                        And IsNumeric(Disciplina5_3Periodo_Criterio) _
                        And IsNumeric(Disciplina5_3Periodo_Professor) _
                        And Disciplina5_3Periodo_Criterio <> Disciplina5_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Names are not checked for repeats. The same subject text stored in slot 6 and slot 7
            ''' gives two independent slots, each with its own nine marks and its own three flags.
            ''' </summary>
            Public Property Disciplina6 As String = ""
            Public Property Disciplina6_1Periodo_Criterio As String = "--"
            Public Property Disciplina6_1Periodo_Professor As String = "--"
            Public Property Disciplina6_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' Trace for Criterio "11" and Professor "13". Neither is empty, both pass IsNumeric,
            ''' and "11" differs from "13", so all five parts are True and the flag reads True.
            ''' </summary>
            Public ReadOnly Property Disciplina6_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina6_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina6_1Periodo_Professor) _
                        And IsNumeric(Disciplina6_1Periodo_Criterio) _
                        And IsNumeric(Disciplina6_1Periodo_Professor) _
                        And Disciplina6_1Periodo_Criterio <> Disciplina6_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina6_2Periodo_Criterio As String = "--"
            Public Property Disciplina6_2Periodo_Professor As String = "--"
            Public Property Disciplina6_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina6_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina6_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina6_2Periodo_Professor) _
                        And IsNumeric(Disciplina6_2Periodo_Criterio) _
                        And IsNumeric(Disciplina6_2Periodo_Professor) _
                        And Disciplina6_2Periodo_Criterio <> Disciplina6_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina6_3Periodo_Criterio As String = "--"
            Public Property Disciplina6_3Periodo_Professor As String = "--"
            Public Property Disciplina6_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina6_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina6_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina6_3Periodo_Professor) _
                        And IsNumeric(Disciplina6_3Periodo_Criterio) _
                        And IsNumeric(Disciplina6_3Periodo_Professor) _
                        And Disciplina6_3Periodo_Criterio <> Disciplina6_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' A slot can hold a name while every mark stays "--", for a subject that has no grades
            ''' yet. All three of its flags then read False.
            ''' </summary>
            Public Property Disciplina7 As String = ""
            Public Property Disciplina7_1Periodo_Criterio As String = "--"
            Public Property Disciplina7_1Periodo_Professor As String = "--"
            ''' <summary>
            ''' The placeholder for Nota is the same "--" that the marks use. A reader cannot tell a
            ''' default left untouched from a "--" stored on purpose.
            ''' </summary>
            Public Property Disciplina7_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina7_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina7_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina7_1Periodo_Professor) _
                        And IsNumeric(Disciplina7_1Periodo_Criterio) _
                        And IsNumeric(Disciplina7_1Periodo_Professor) _
                        And Disciplina7_1Periodo_Criterio <> Disciplina7_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina7_2Periodo_Criterio As String = "--"
            Public Property Disciplina7_2Periodo_Professor As String = "--"
            Public Property Disciplina7_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina7_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina7_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina7_2Periodo_Professor) _
                        And IsNumeric(Disciplina7_2Periodo_Criterio) _
                        And IsNumeric(Disciplina7_2Periodo_Professor) _
                        And Disciplina7_2Periodo_Criterio <> Disciplina7_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina7_3Periodo_Criterio As String = "--"
            Public Property Disciplina7_3Periodo_Professor As String = "--"
            Public Property Disciplina7_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina7_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina7_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina7_3Periodo_Professor) _
                        And IsNumeric(Disciplina7_3Periodo_Criterio) _
                        And IsNumeric(Disciplina7_3Periodo_Professor) _
                        And Disciplina7_3Periodo_Criterio <> Disciplina7_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Slot 8. It follows the same per-term rule. Each term's flag compares only that
            ''' term's Criterio and Professor.
            ''' </summary>
            Public Property Disciplina8 As String = ""
            Public Property Disciplina8_1Periodo_Criterio As String = "--"
            Public Property Disciplina8_1Periodo_Professor As String = "--"
            Public Property Disciplina8_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' Each slot has exactly three terms. No field exists for a fourth term, so term data
            ''' beyond the third has nowhere to go in this record.
            ''' </summary>
            Public ReadOnly Property Disciplina8_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina8_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina8_1Periodo_Professor) _
                        And IsNumeric(Disciplina8_1Periodo_Criterio) _
                        And IsNumeric(Disciplina8_1Periodo_Professor) _
                        And Disciplina8_1Periodo_Criterio <> Disciplina8_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina8_2Periodo_Criterio As String = "--"
            Public Property Disciplina8_2Periodo_Professor As String = "--"
            Public Property Disciplina8_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina8_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina8_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina8_2Periodo_Professor) _
                        And IsNumeric(Disciplina8_2Periodo_Criterio) _
                        And IsNumeric(Disciplina8_2Periodo_Professor) _
                        And Disciplina8_2Periodo_Criterio <> Disciplina8_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina8_3Periodo_Criterio As String = "--"
            Public Property Disciplina8_3Periodo_Professor As String = "--"
            Public Property Disciplina8_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina8_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina8_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina8_3Periodo_Professor) _
                        And IsNumeric(Disciplina8_3Periodo_Criterio) _
                        And IsNumeric(Disciplina8_3Periodo_Professor) _
                        And Disciplina8_3Periodo_Criterio <> Disciplina8_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Slot 9. It has the same layout as the slots before it. Nothing in Notas reads the
            ''' slot count or TemMAisde9Disciplinas, so filling slots from here on changes nothing
            ''' in this class beyond the slots themselves.
            ''' </summary>
            Public Property Disciplina9 As String = ""
            Public Property Disciplina9_1Periodo_Criterio As String = "--"
            Public Property Disciplina9_1Periodo_Professor As String = "--"
            Public Property Disciplina9_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina9_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina9_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina9_1Periodo_Professor) _
                        And IsNumeric(Disciplina9_1Periodo_Criterio) _
                        And IsNumeric(Disciplina9_1Periodo_Professor) _
                        And Disciplina9_1Periodo_Criterio <> Disciplina9_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina9_2Periodo_Criterio As String = "--"
            Public Property Disciplina9_2Periodo_Professor As String = "--"
            Public Property Disciplina9_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina9_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina9_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina9_2Periodo_Professor) _
                        And IsNumeric(Disciplina9_2Periodo_Criterio) _
                        And IsNumeric(Disciplina9_2Periodo_Professor) _
                        And Disciplina9_2Periodo_Criterio <> Disciplina9_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina9_3Periodo_Criterio As String = "--"
            Public Property Disciplina9_3Periodo_Professor As String = "--"
            Public Property Disciplina9_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina9_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina9_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina9_3Periodo_Professor) _
                        And IsNumeric(Disciplina9_3Periodo_Criterio) _
                        And IsNumeric(Disciplina9_3Periodo_Professor) _
                        And Disciplina9_3Periodo_Criterio <> Disciplina9_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Slots 10 to 16 exist in every record whether they are used or not. A student with
            ''' nine subjects still carries seven unused slots, each with an empty name, nine "--"
            ''' marks and three False flags.
            ''' </summary>
            Public Property Disciplina10 As String = ""
            Public Property Disciplina10_1Periodo_Criterio As String = "--"
            Public Property Disciplina10_1Periodo_Professor As String = "--"
            Public Property Disciplina10_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina10_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina10_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina10_1Periodo_Professor) _
                        And IsNumeric(Disciplina10_1Periodo_Criterio) _
                        And IsNumeric(Disciplina10_1Periodo_Professor) _
                        And Disciplina10_1Periodo_Criterio <> Disciplina10_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' No property combines a slot's three flags, or all 48 flags of a student. Knowing
            ''' whether slot 10 has any difference means reading its three flags. Knowing it for the
            ''' whole student means reading all 48.
            ''' </summary>
            Public Property Disciplina10_2Periodo_Criterio As String = "--"
            Public Property Disciplina10_2Periodo_Professor As String = "--"
            Public Property Disciplina10_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina10_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina10_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina10_2Periodo_Professor) _
                        And IsNumeric(Disciplina10_2Periodo_Criterio) _
                        And IsNumeric(Disciplina10_2Periodo_Professor) _
                        And Disciplina10_2Periodo_Criterio <> Disciplina10_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina10_3Periodo_Criterio As String = "--"
            Public Property Disciplina10_3Periodo_Professor As String = "--"
            Public Property Disciplina10_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina10_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina10_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina10_3Periodo_Professor) _
                        And IsNumeric(Disciplina10_3Periodo_Criterio) _
                        And IsNumeric(Disciplina10_3Periodo_Professor) _
                        And Disciplina10_3Periodo_Criterio <> Disciplina10_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' The slot number means only a position. Moving a subject from slot 11 to slot 12
            ''' means moving its name and all nine marks together. The flags then follow the marks
            ''' on their own.
            ''' </summary>
            Public Property Disciplina11 As String = ""
            Public Property Disciplina11_1Periodo_Criterio As String = "--"
            Public Property Disciplina11_1Periodo_Professor As String = "--"
            Public Property Disciplina11_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' Criterio "0" with Professor "0" gives False, and Criterio "0" with Professor "5"
            ''' gives True. Zero is an ordinary numeric value here and is not treated as a missing
            ''' mark.
            ''' </summary>
            Public ReadOnly Property Disciplina11_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina11_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina11_1Periodo_Professor) _
                        And IsNumeric(Disciplina11_1Periodo_Criterio) _
                        And IsNumeric(Disciplina11_1Periodo_Professor) _
                        And Disciplina11_1Periodo_Criterio <> Disciplina11_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina11_2Periodo_Criterio As String = "--"
            Public Property Disciplina11_2Periodo_Professor As String = "--"
            Public Property Disciplina11_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina11_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina11_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina11_2Periodo_Professor) _
                        And IsNumeric(Disciplina11_2Periodo_Criterio) _
                        And IsNumeric(Disciplina11_2Periodo_Professor) _
                        And Disciplina11_2Periodo_Criterio <> Disciplina11_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina11_3Periodo_Criterio As String = "--"
            Public Property Disciplina11_3Periodo_Professor As String = "--"
            Public Property Disciplina11_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina11_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina11_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina11_3Periodo_Professor) _
                        And IsNumeric(Disciplina11_3Periodo_Criterio) _
                        And IsNumeric(Disciplina11_3Periodo_Professor) _
                        And Disciplina11_3Periodo_Criterio <> Disciplina11_3Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina12 As String = ""
            Public Property Disciplina12_1Periodo_Criterio As String = "--"
            Public Property Disciplina12_1Periodo_Professor As String = "--"
            Public Property Disciplina12_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina12_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina12_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina12_1Periodo_Professor) _
                        And IsNumeric(Disciplina12_1Periodo_Criterio) _
                        And IsNumeric(Disciplina12_1Periodo_Professor) _
                        And Disciplina12_1Periodo_Criterio <> Disciplina12_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina12_2Periodo_Criterio As String = "--"
            Public Property Disciplina12_2Periodo_Professor As String = "--"
            ''' <summary>
            ''' A term may hold a numeric Nota such as "14" while both marks stay "--". The flag
            ''' still reads False, because it looks only at Criterio and Professor.
            ''' </summary>
            Public Property Disciplina12_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina12_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina12_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina12_2Periodo_Professor) _
                        And IsNumeric(Disciplina12_2Periodo_Criterio) _
                        And IsNumeric(Disciplina12_2Periodo_Professor) _
                        And Disciplina12_2Periodo_Criterio <> Disciplina12_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina12_3Periodo_Criterio As String = "--"
            Public Property Disciplina12_3Periodo_Professor As String = "--"
            Public Property Disciplina12_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina12_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina12_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina12_3Periodo_Professor) _
                        And IsNumeric(Disciplina12_3Periodo_Criterio) _
                        And IsNumeric(Disciplina12_3Periodo_Professor) _
                        And Disciplina12_3Periodo_Criterio <> Disciplina12_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Nothing limits the length of a subject name or which characters it holds. It is
            ''' stored and returned exactly as assigned and takes no part in any flag.
            ''' </summary>
            Public Property Disciplina13 As String = ""
            Public Property Disciplina13_1Periodo_Criterio As String = "--"
            Public Property Disciplina13_1Periodo_Professor As String = "--"
            Public Property Disciplina13_1Periodo_Nota As String = "--"
            ''' <summary>
            ''' Criterio "12.75" with Professor "13" gives True whenever both pass IsNumeric. No
            ''' rounding is applied before the comparison, so close values still count as different.
            ''' </summary>
            Public ReadOnly Property Disciplina13_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina13_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina13_1Periodo_Professor) _
                        And IsNumeric(Disciplina13_1Periodo_Criterio) _
                        And IsNumeric(Disciplina13_1Periodo_Professor) _
                        And Disciplina13_1Periodo_Criterio <> Disciplina13_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina13_2Periodo_Criterio As String = "--"
            Public Property Disciplina13_2Periodo_Professor As String = "--"
            Public Property Disciplina13_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina13_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina13_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina13_2Periodo_Professor) _
                        And IsNumeric(Disciplina13_2Periodo_Criterio) _
                        And IsNumeric(Disciplina13_2Periodo_Professor) _
                        And Disciplina13_2Periodo_Criterio <> Disciplina13_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina13_3Periodo_Criterio As String = "--"
            Public Property Disciplina13_3Periodo_Professor As String = "--"
            Public Property Disciplina13_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina13_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina13_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina13_3Periodo_Professor) _
                        And IsNumeric(Disciplina13_3Periodo_Criterio) _
                        And IsNumeric(Disciplina13_3Periodo_Professor) _
                        And Disciplina13_3Periodo_Criterio <> Disciplina13_3Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina14 As String = ""
            Public Property Disciplina14_1Periodo_Criterio As String = "--"
            Public Property Disciplina14_1Periodo_Professor As String = "--"
            Public Property Disciplina14_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina14_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina14_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina14_1Periodo_Professor) _
                        And IsNumeric(Disciplina14_1Periodo_Criterio) _
                        And IsNumeric(Disciplina14_1Periodo_Professor) _
                        And Disciplina14_1Periodo_Criterio <> Disciplina14_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Exponent form passes IsNumeric, so Criterio "1e1" with Professor "10" gives True.
            ''' The last part compares the two strings, and they differ even though both stand for
            ''' ten.
            ''' </summary>
            Public Property Disciplina14_2Periodo_Criterio As String = "--"
            Public Property Disciplina14_2Periodo_Professor As String = "--"
            Public Property Disciplina14_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina14_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina14_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina14_2Periodo_Professor) _
                        And IsNumeric(Disciplina14_2Periodo_Criterio) _
                        And IsNumeric(Disciplina14_2Periodo_Professor) _
                        And Disciplina14_2Periodo_Criterio <> Disciplina14_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina14_3Periodo_Criterio As String = "--"
            Public Property Disciplina14_3Periodo_Professor As String = "--"
            Public Property Disciplina14_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina14_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina14_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina14_3Periodo_Professor) _
                        And IsNumeric(Disciplina14_3Periodo_Criterio) _
                        And IsNumeric(Disciplina14_3Periodo_Professor) _
                        And Disciplina14_3Periodo_Criterio <> Disciplina14_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Whether a slot is in use can only be judged from its content. An empty name with all
            ''' "--" marks looks the same whether the slot was never touched or was set back to
            ''' these values.
            ''' </summary>
            Public Property Disciplina15 As String = ""
            Public Property Disciplina15_1Periodo_Criterio As String = "--"
            Public Property Disciplina15_1Periodo_Professor As String = "--"
            Public Property Disciplina15_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina15_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina15_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina15_1Periodo_Professor) _
                        And IsNumeric(Disciplina15_1Periodo_Criterio) _
                        And IsNumeric(Disciplina15_1Periodo_Professor) _
                        And Disciplina15_1Periodo_Criterio <> Disciplina15_1Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' One term's flag can be True while the other two terms of the same slot read False.
            ''' Each term is judged alone, with no carry-over from term 1 to term 2 or term 3.
            ''' </summary>
            Public Property Disciplina15_2Periodo_Criterio As String = "--"
            Public Property Disciplina15_2Periodo_Professor As String = "--"
            Public Property Disciplina15_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina15_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina15_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina15_2Periodo_Professor) _
                        And IsNumeric(Disciplina15_2Periodo_Criterio) _
                        And IsNumeric(Disciplina15_2Periodo_Professor) _
                        And Disciplina15_2Periodo_Criterio <> Disciplina15_2Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina15_3Periodo_Criterio As String = "--"
            Public Property Disciplina15_3Periodo_Professor As String = "--"
            Public Property Disciplina15_3Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina15_3Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina15_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina15_3Periodo_Professor) _
                        And IsNumeric(Disciplina15_3Periodo_Criterio) _
                        And IsNumeric(Disciplina15_3Periodo_Professor) _
                        And Disciplina15_3Periodo_Criterio <> Disciplina15_3Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Slot 16 is the last slot. Adding a subject beyond it means adding another name,
            ''' another three Criterio, Professor and Nota groups, and another three flags, all with
            ''' the same naming pattern.
            ''' </summary>
            Public Property Disciplina16 As String = ""
            ''' <summary>
            ''' The last slot's first-term criteria mark follows the same defaults and rule as slot
            ''' 1. Nothing at the end of the record treats slot 16 differently from any earlier
            ''' slot.
            ''' </summary>
            Public Property Disciplina16_1Periodo_Criterio As String = "--"
            Public Property Disciplina16_1Periodo_Professor As String = "--"
            Public Property Disciplina16_1Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina16_1Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina16_1Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina16_1Periodo_Professor) _
                        And IsNumeric(Disciplina16_1Periodo_Criterio) _
                        And IsNumeric(Disciplina16_1Periodo_Professor) _
                        And Disciplina16_1Periodo_Criterio <> Disciplina16_1Periodo_Professor
                        )
                End Get
            End Property

            Public Property Disciplina16_2Periodo_Criterio As String = "--"
            Public Property Disciplina16_2Periodo_Professor As String = "--"
            Public Property Disciplina16_2Periodo_Nota As String = "--"
            Public ReadOnly Property Disciplina16_2Periodo_NotaDiferente As Boolean
                Get
                    Return (
                        Not NullOrEmpty(Disciplina16_2Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina16_2Periodo_Professor) _
                        And IsNumeric(Disciplina16_2Periodo_Criterio) _
                        And IsNumeric(Disciplina16_2Periodo_Professor) _
                        And Disciplina16_2Periodo_Criterio <> Disciplina16_2Periodo_Professor
                        )
                End Get
            End Property

            ''' <summary>
            ''' Each slot has thirteen properties: one name, nine marks and three flags. Sixteen
            ''' slots make 208, and with the three identity fields Notas exposes 211 properties in
            ''' all.
            ''' </summary>
            Public Property Disciplina16_3Periodo_Criterio As String = "--"
            Public Property Disciplina16_3Periodo_Professor As String = "--"
            ''' <summary>
            ''' Like every Nota field, this one is text that no flag reads. A value stored here is
            ''' not checked against the two marks above it.
            ''' </summary>
            Public Property Disciplina16_3Periodo_Nota As String = "--"
            ''' <summary>
            ''' Last of the 48 flags. A change to the comparison rule must be made in all of them,
            ''' since each property repeats the expression rather than sharing one.
            ''' </summary>
            Public ReadOnly Property Disciplina16_3Periodo_NotaDiferente As Boolean
                Get
                    ' Trace for Criterio "16" and Professor "17". All five parts are True, so the
                    ' flag reads True. If either mark is changed to "--", the third or fourth part
                    ' turns False and the flag reads False.
                    Return (
                        Not NullOrEmpty(Disciplina16_3Periodo_Criterio) _
                        And Not NullOrEmpty(Disciplina16_3Periodo_Professor) _
                        And IsNumeric(Disciplina16_3Periodo_Criterio) _
                        And IsNumeric(Disciplina16_3Periodo_Professor) _
                        And Disciplina16_3Periodo_Criterio <> Disciplina16_3Periodo_Professor
                        )
                End Get
            End Property

        End Class

    End Class

End Namespace
