' Holds one row of marks for the AN11_2021 report in the nested class Formula.Nota, which extends
' Disciplina and sits inside a class derived from Telerik.Reporting.Report. Each mark is a string
' property over its own backing field. The setter stores its input untouched. The getter runs the
' NullOrWhiteSpace check on the field, and when the check succeeds it copies the Friend field
' valor into the field and returns it. Because the copy happens at read time, valor must be
' assigned before the first read of any mark. The three closing properties are plain
' auto-properties and do not use valor.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports Relatorios.Profissional
Namespace Relatorios.Alunos
Partial Public Class AN11_2021
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Every mark property in this class follows one rule. The setter stores exactly what
            ''' it is given, blanks and Nothing included. The getter swaps a blank value for
            ''' valor when it is read. Keep this pattern the same when adding a mark, or that
            ''' column would print empty where the others print the placeholder. The FI set runs
            ''' only from 6 to 18, so no member here answers to FI1 through FI5.
            ''' </summary>
            Public Property FI6 As String
                Get
                    ' The placeholder is written back into the field as well as returned, so a
                    ' read changes the object's state. Example: after FI6 = "  ", the first read
                    ' returns valor and _FI6 now holds that value. Later reads return that
                    ' stored copy even if valor changes in the meantime. The exception is a
                    ' stored copy that is itself blank, in which case the check runs again on
                    ' every read.
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    ' The value is not trimmed or checked here, so a blank or Nothing is kept as
                    ' given. It is replaced only when the property is next read. Setting "14"
                    ' makes the next read return "14". Setting "" after a read has already filled
                    ' the field clears it again, and the following read fetches valor afresh.
                    _FI6 = value
                End Set
            End Property
            ''' <summary>
            ''' FI7 begins the twelve properties after FI6 that repeat its getter and setter line
            ''' for line. Each has its own field, so filling one FI column never fills another, and
            ''' a change to the rule must be made in all thirteen FI getters.
            ''' </summary>
            Public Property FI7 As String
                Get
                    ' The check runs on _FI7 itself, not on a trimmed copy, so a value such as "
                    ' 9" counts as a mark and is returned with its leading spaces.
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    ' A tab or a run of spaces assigned here is stored exactly as given. Whether
                    ' it later shows as the placeholder is decided only by the getter.
                    _FI7 = value
                End Set
            End Property
            Public Property FI8 As String
                Get
                    ' Example: with valor set to "A" and FI8 never assigned, the first read stores
                    ' "A" in _FI8. From then on FI8 holds "A" just as if it had been assigned.
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(value As String)
                    ' Assigning FI8 after it has been read overwrites the stored placeholder copy.
                    ' The new value is returned on the next read with no comparison against valor.
                    _FI8 = value
                End Set
            End Property
            Public Property FI9 As String
                Get
                    ' valor is touched only when _FI9 fails to hold a mark, so a row whose marks
                    ' are all filled never depends on valor.
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    ' Assigning Nothing raises no error here. It is the getter, not the setter,
                    ' that later supplies a value in its place.
                    _FI9 = value
                End Set
            End Property
            Public Property FI10 As String
                Get
                    ' Trace for FI10 = "15": the check does not succeed, so nothing is written
                    ' back, and "15" is returned untouched.
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property
            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property
            Public Property FI12 As String
                Get
                    ' Reading FI12 can change _FI12, so the order in which valor is assigned and
                    ' the marks are read decides what the row finally holds.
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property
            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    ' Example: valor is "X" when FI16 is first read and "Y" when FI17 is first
                    ' read, both unset. FI16 then holds "X" and FI17 holds "Y", so marks in one
                    ' row can end up with different placeholders.
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property
            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
            End Property
            Public Property FI18 As String
                Get
                    ' FI18 closes the FI run. No FI property exists below index 6, so code that
                    ' builds these names from a number must allow for the gap.
                    If _FI18.NullOrWhiteSpace Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
            End Property

            ''' <summary>
            ''' FT17 and FT18 are the only FT members. Blank values are replaced by valor on
            ''' read and kept, as with the FI marks.
            ''' </summary>
            Public Property FT17 As String
                Get
                    ' Example: FT17 never set and valor "X". This read returns "X" and leaves
                    ' _FT17 holding "X", the same as FT17 = "X" would.
                    If _FT17.NullOrWhiteSpace Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    ' FT17 and FT18 keep separate fields, so setting one to "16" leaves the other
                    ' blank or on its own placeholder copy.
                    _FT17 = value
                End Set
            End Property
            Public Property FT18 As String
                Get
                    ' FT18 shares only valor with the other marks. The check and the write-back
                    ' touch _FT18 alone.
                    If _FT18.NullOrWhiteSpace Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
            End Property

            ''' <summary>
            ''' PT1 to PT18 form a full run with the same rule. A blank is replaced on read by
            ''' valor, and that value stays stored.
            ''' </summary>
            Public Property PT1 As String
                Get
                    ' Reading PT1 before it is set still gives valor rather than Nothing, so
                    ' the report never receives Nothing from this property unless valor is
                    ' itself Nothing.
                    If _PT1.NullOrWhiteSpace Then _PT1 = valor
                    Return _PT1
                End Get
                Set(value As String)
                    ' Assigning Nothing to PT1 and then reading it gives valor, the same result as
                    ' never assigning PT1 at all.
                    _PT1 = value
                End Set
            End Property
            Public Property PT2 As String
                Get
                    If _PT2.NullOrWhiteSpace Then _PT2 = valor
                    Return _PT2
                End Get
                Set(value As String)
                    _PT2 = value
                End Set
            End Property
            Public Property PT3 As String
                Get
                    If _PT3.NullOrWhiteSpace Then _PT3 = valor
                    Return _PT3
                End Get
                Set(value As String)
                    _PT3 = value
                End Set
            End Property
            Public Property PT4 As String
                Get
                    If _PT4.NullOrWhiteSpace Then _PT4 = valor
                    Return _PT4
                End Get
                Set(value As String)
                    _PT4 = value
                End Set
            End Property
            Public Property PT5 As String
                Get
                    If _PT5.NullOrWhiteSpace Then _PT5 = valor
                    Return _PT5
                End Get
                Set(value As String)
                    _PT5 = value
                End Set
            End Property
            Public Property PT6 As String
                Get
                    ' For PT6 set to "8", the getter writes nothing and returns "8". valor is not
                    ' read on this path.
                    If _PT6.NullOrWhiteSpace Then _PT6 = valor
                    Return _PT6
                End Get
                Set(value As String)
                    _PT6 = value
                End Set
            End Property
            Public Property PT7 As String
                Get
                    If _PT7.NullOrWhiteSpace Then _PT7 = valor
                    Return _PT7
                End Get
                Set(value As String)
                    _PT7 = value
                End Set
            End Property
            Public Property PT8 As String
                Get
                    If _PT8.NullOrWhiteSpace Then _PT8 = valor
                    Return _PT8
                End Get
                Set(value As String)
                    _PT8 = value
                End Set
            End Property
            Public Property PT9 As String
                Get
                    If _PT9.NullOrWhiteSpace Then _PT9 = valor
                    Return _PT9
                End Get
                Set(value As String)
                    _PT9 = value
                End Set
            End Property
            Public Property PT10 As String
                Get
                    ' The check and the write-back both act on _PT10 in the same read, with no
                    ' lock around them. If the same object is read from more than one thread, two
                    ' reads can each copy valor.
                    If _PT10.NullOrWhiteSpace Then _PT10 = valor
                    Return _PT10
                End Get
                Set(value As String)
                    _PT10 = value
                End Set
            End Property
            Public Property PT11 As String
                Get
                    If _PT11.NullOrWhiteSpace Then _PT11 = valor
                    Return _PT11
                End Get
                Set(value As String)
                    _PT11 = value
                End Set
            End Property
            Public Property PT12 As String
                Get
                    If _PT12.NullOrWhiteSpace Then _PT12 = valor
                    Return _PT12
                End Get
                Set(value As String)
                    _PT12 = value
                End Set
            End Property
            Public Property PT13 As String
                Get
                    If _PT13.NullOrWhiteSpace Then _PT13 = valor
                    Return _PT13
                End Get
                Set(value As String)
                    _PT13 = value
                End Set
            End Property
            Public Property PT14 As String
                Get
                    ' A PT14 that was filled with valor and then assigned "" returns to blank. The
                    ' next read copies whatever valor holds at that later moment.
                    If _PT14.NullOrWhiteSpace Then _PT14 = valor
                    Return _PT14
                End Get
                Set(value As String)
                    _PT14 = value
                End Set
            End Property
            Public Property PT15 As String
                Get
                    If _PT15.NullOrWhiteSpace Then _PT15 = valor
                    Return _PT15
                End Get
                Set(value As String)
                    _PT15 = value
                End Set
            End Property
            Public Property PT16 As String
                Get
                    If _PT16.NullOrWhiteSpace Then _PT16 = valor
                    Return _PT16
                End Get
                Set(value As String)
                    _PT16 = value
                End Set
            End Property
            Public Property PT17 As String
                Get
                    If _PT17.NullOrWhiteSpace Then _PT17 = valor
                    Return _PT17
                End Get
                Set(value As String)
                    _PT17 = value
                End Set
            End Property
            Public Property PT18 As String
                Get
                    ' PT18 ends the PT run. PT and MFMFD both span 1 to 18, while FI starts at 6
                    ' and FT has only 17 and 18, so index-based access must skip the names that do
                    ' not exist.
                    If _PT18.NullOrWhiteSpace Then _PT18 = valor
                    Return _PT18
                End Get
                Set(value As String)
                    _PT18 = value
                End Set
            End Property

            ''' <summary>
            ''' MFMFD1 to MFMFD18 use the same placeholder rule. The stored value after a read is
            ''' whatever valor held at that moment.
            ''' </summary>
            Public Property MFMFD1 As String
                Get
                    ' A value set to Nothing or whitespace shows as the placeholder, not as an
                    ' empty cell, so a blank mark cannot be told apart from one literally equal to
                    ' valor.
                    If _MFMFD1.NullOrWhiteSpace Then _MFMFD1 = valor
                    Return _MFMFD1
                End Get
                Set(value As String)
                    ' The MFMFD setters, like the others, do not compare against valor. Assigning
                    ' valor's own text stores it as an ordinary mark.
                    _MFMFD1 = value
                End Set
            End Property
            Public Property MFMFD2 As String
                Get
                    If _MFMFD2.NullOrWhiteSpace Then _MFMFD2 = valor
                    Return _MFMFD2
                End Get
                Set(value As String)
                    _MFMFD2 = value
                End Set
            End Property
            Public Property MFMFD3 As String
                Get
                    If _MFMFD3.NullOrWhiteSpace Then _MFMFD3 = valor
                    Return _MFMFD3
                End Get
                Set(value As String)
                    _MFMFD3 = value
                End Set
            End Property
            Public Property MFMFD4 As String
                Get
                    If _MFMFD4.NullOrWhiteSpace Then _MFMFD4 = valor
                    Return _MFMFD4
                End Get
                Set(value As String)
                    _MFMFD4 = value
                End Set
            End Property
            Public Property MFMFD5 As String
                Get
                    If _MFMFD5.NullOrWhiteSpace Then _MFMFD5 = valor
                    Return _MFMFD5
                End Get
                Set(value As String)
                    _MFMFD5 = value
                End Set
            End Property
            Public Property MFMFD6 As String
                Get
                    ' Trace for MFMFD6 = " ": the check succeeds, valor is stored in _MFMFD6 and
                    ' returned, and the single space is gone from the object.
                    If _MFMFD6.NullOrWhiteSpace Then _MFMFD6 = valor
                    Return _MFMFD6
                End Get
                Set(value As String)
                    _MFMFD6 = value
                End Set
            End Property
            Public Property MFMFD7 As String
                Get
                    If _MFMFD7.NullOrWhiteSpace Then _MFMFD7 = valor
                    Return _MFMFD7
                End Get
                Set(value As String)
                    _MFMFD7 = value
                End Set
            End Property
            Public Property MFMFD8 As String
                Get
                    If _MFMFD8.NullOrWhiteSpace Then _MFMFD8 = valor
                    Return _MFMFD8
                End Get
                Set(value As String)
                    _MFMFD8 = value
                End Set
            End Property
            Public Property MFMFD9 As String
                Get
                    If _MFMFD9.NullOrWhiteSpace Then _MFMFD9 = valor
                    Return _MFMFD9
                End Get
                Set(value As String)
                    _MFMFD9 = value
                End Set
            End Property
            Public Property MFMFD10 As String
                Get
                    ' MFMFD10 reads the current valor only on its first blank read. After that it
                    ' returns its stored copy until it is assigned again.
                    If _MFMFD10.NullOrWhiteSpace Then _MFMFD10 = valor
                    Return _MFMFD10
                End Get
                Set(value As String)
                    _MFMFD10 = value
                End Set
            End Property
            Public Property MFMFD11 As String
                Get
                    If _MFMFD11.NullOrWhiteSpace Then _MFMFD11 = valor
                    Return _MFMFD11
                End Get
                Set(value As String)
                    _MFMFD11 = value
                End Set
            End Property
            Public Property MFMFD12 As String
                Get
                    If _MFMFD12.NullOrWhiteSpace Then _MFMFD12 = valor
                    Return _MFMFD12
                End Get
                Set(value As String)
                    _MFMFD12 = value
                End Set
            End Property
            Public Property MFMFD13 As String
                Get
                    If _MFMFD13.NullOrWhiteSpace Then _MFMFD13 = valor
                    Return _MFMFD13
                End Get
                Set(value As String)
                    _MFMFD13 = value
                End Set
            End Property
            Public Property MFMFD14 As String
                Get
                    ' Each MFMFD getter is independent, so reading MFMFD14 does not fill MFMFD13
                    ' or MFMFD15. Only the properties actually read receive the placeholder.
                    If _MFMFD14.NullOrWhiteSpace Then _MFMFD14 = valor
                    Return _MFMFD14
                End Get
                Set(value As String)
                    _MFMFD14 = value
                End Set
            End Property
            Public Property MFMFD15 As String
                Get
                    If _MFMFD15.NullOrWhiteSpace Then _MFMFD15 = valor
                    Return _MFMFD15
                End Get
                Set(value As String)
                    _MFMFD15 = value
                End Set
            End Property
            Public Property MFMFD16 As String
                Get
                    If _MFMFD16.NullOrWhiteSpace Then _MFMFD16 = valor
                    Return _MFMFD16
                End Get
                Set(value As String)
                    _MFMFD16 = value
                End Set
            End Property
            Public Property MFMFD17 As String
                Get
                    If _MFMFD17.NullOrWhiteSpace Then _MFMFD17 = valor
                    Return _MFMFD17
                End Get
                Set(value As String)
                    _MFMFD17 = value
                End Set
            End Property
            Public Property MFMFD18 As String
                Get
                    ' MFMFD18 is the last property that follows the placeholder rule. Everything
                    ' below it returns exactly what was stored.
                    If _MFMFD18.NullOrWhiteSpace Then _MFMFD18 = valor
                    Return _MFMFD18
                End Get
                Set(value As String)
                    ' As with the other marks, the value set here replaces any placeholder copy
                    ' left by an earlier read.
                    _MFMFD18 = value
                End Set
            End Property

            ''' <summary>
            ''' Averbamentos is an auto-property outside the placeholder rule. An unset value reads
            ''' back as Nothing and a blank one reads back blank, never as valor.
            ''' </summary>
            Public Property Averbamentos As String
            ''' <summary>
            ''' Num_Matricula is held as text. Whatever string is assigned, leading zeros or letters
            ''' included, comes back unchanged with no parsing.
            ''' </summary>
            Public Property Num_Matricula As String
            ''' <summary>
            ''' Nome gets no substitution either. It reads back Nothing, not valor, when no name has
            ''' been assigned.
            ''' </summary>
            Public Property Nome As String

        End Class
    End Class

End Class
End Namespace
