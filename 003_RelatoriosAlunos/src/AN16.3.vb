Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class AN16
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula
        Partial Public Class Disciplina

            ''' <summary>
            ''' The header captions are plain auto-properties. Unlike the marks in Nota, they get no
            ''' default, so an unset caption reads as Nothing. Together with the Disc properties
            ''' declared with this partial class, they give twenty header slots, one for each mark
            ''' index in Nota.
            ''' </summary>
            Property Disc5doCabecalho() As String
            ''' <summary>
            ''' Each caption is an instance auto-property, so every Nota row carries its own copy.
            ''' Setting Disc6doCabecalho on one row leaves every other row's caption unchanged. Code
            ''' that wants the same header on all rows must set it on each row, or read it from one
            ''' chosen row.
            ''' </summary>
            Property Disc6doCabecalho() As String
            ''' <summary>
            ''' No code in these classes connects a caption to a mark. Disc7doCabecalho is never
            ''' read by CAP7, CPE7, CF7 or CR7, so pairing a header with its column depends on the
            ''' caller using the same index for both.
            ''' </summary>
            Property Disc7doCabecalho() As String
            ''' <summary>
            ''' Reading a caption never changes the object, unlike reading a mark. Disc8doCabecalho
            ''' can be read any number of times before it is set, and it keeps returning Nothing.
            ''' </summary>
            Property Disc8doCabecalho() As String
            ''' <summary>
            ''' Captions and marks are independent of each other, so they can be assigned in either
            ''' order. Setting Disc9doCabecalho does not fill, clear or alter any mark of the row.
            ''' </summary>
            Property Disc9doCabecalho() As String
            ''' <summary>
            ''' Example with valor set to "-": an untouched row reads Disc10doCabecalho as Nothing
            ''' but CAP10 as "-". A test for Nothing therefore gives different answers for a caption
            ''' and a mark of the same index on the same row.
            ''' </summary>
            Property Disc10doCabecalho() As String
            Property Disc11doCabecalho() As String
            Property Disc12doCabecalho() As String
            Property Disc13doCabecalho() As String
            ''' <summary>
            ''' A caption accepts any string, including an empty one, and returns it exactly as
            ''' stored. After Disc14doCabecalho = "", it reads back as "" on every read, and valor
            ''' plays no part.
            ''' </summary>
            Property Disc14doCabecalho() As String
            Property Disc15doCabecalho() As String
            Property Disc16doCabecalho() As String
            Property Disc17doCabecalho() As String
            Property Disc18doCabecalho() As String
            Property Disc19doCabecalho() As String
            ''' <summary>
            ''' Disc20doCabecalho is the highest caption index, matching index 20, which is the
            ''' highest in every mark group. Adding a twenty-first column means a new caption here
            ''' plus a new field and property in Nota for each of the four groups.
            ''' </summary>
            Property Disc20doCabecalho() As String


        End Class


        ''' <summary>
        ''' One row of marks for the report. It inherits Disciplina, so every row also carries the
        ''' twenty header captions next to its marks. There are four groups of marks, CAP, CPE, CF
        ''' and CR, with twenty properties each. All eighty use the same read-with-default pattern,
        ''' so a change to the fallback rule has to be made in every getter to keep them consistent.
        ''' </summary>
        Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' The flag starts as True for every new row, so a caller that wants a row without it
            ''' must set it to False explicitly. Nothing in this class reads the flag.
            ''' </summary>
            Property ComSombreado() As Boolean = True

            ''' <summary>
            ''' All backing fields start as Nothing. Until a caller sets a mark, any read of it
            ''' returns valor rather than Nothing. Code that reads these properties to test
            ''' whether a mark was supplied will never see an empty value from them unless
            ''' valor is empty.
            ''' </summary>
            Private _CAP1 As String
            ''' <summary>
            ''' Every backing field is Private, so code outside Nota reaches a mark only through its
            ''' property, and every such read passes through the fallback in the getter. Only
            ''' members of Nota itself can see a field while it is still empty.
            ''' </summary>
            Private _CAP2 As String
            Private _CAP3 As String
            Private _CAP4 As String
            Private _CAP5 As String
            Private _CAP6 As String
            Private _CAP7 As String
            Private _CAP8 As String
            Private _CAP9 As String
            Private _CAP10 As String
            Private _CAP11 As String
            Private _CAP12 As String
            Private _CAP13 As String
            Private _CAP14 As String
            Private _CAP15 As String
            Private _CAP16 As String
            Private _CAP17 As String
            Private _CAP18 As String
            ''' <summary>
            ''' _CPE1 starts the CPE backing fields. This run stops at _CPE16, and the remaining CPE
            ''' fields are declared after the CF run.
            ''' </summary>
            Private _CPE1 As String
            Private _CPE2 As String
            Private _CPE3 As String
            Private _CPE4 As String
            Private _CPE5 As String
            Private _CPE6 As String
            Private _CPE7 As String
            Private _CPE8 As String
            Private _CPE9 As String
            Private _CPE10 As String
            Private _CPE11 As String
            Private _CPE12 As String
            Private _CPE13 As String
            Private _CPE14 As String
            Private _CPE15 As String
            Private _CPE16 As String

            ''' <summary>
            ''' _CF1 to _CF18 back the first eighteen CF properties. _CF19 and _CF20 are declared
            ''' later, among the trailing fields.
            ''' </summary>
            Private _CF1 As String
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
            ''' <summary>
            ''' No member reaches these fields by a computed name or index. A new field does nothing
            ''' until a property with its own getter and setter is written for it, and that property
            ''' must name the field directly.
            ''' </summary>
            Private _CF18 As String
            ''' <summary>
            ''' These fields are declared out of numeric order. Declaration order has no effect,
            ''' because each field is read and written only through the property of the same name.
            ''' </summary>
            Private _CPE17 As String
            Private _CPE18 As String
            ''' <summary>
            ''' _CAP19 and _CAP20 close the CAP set that began with _CAP1.
            ''' </summary>
            Private _CAP19 As String
            Private _CAP20 As String
            ''' <summary>
            ''' _CF19 and _CF20 close the CF set that began with _CF1.
            ''' </summary>
            Private _CF19 As String
            Private _CF20 As String
            ''' <summary>
            ''' _CPE19 and _CPE20 close the CPE set, after _CPE17 and _CPE18 just above.
            ''' </summary>
            Private _CPE19 As String
            Private _CPE20 As String
            ''' <summary>
            ''' _CR1 to _CR20 form the one group whose twenty fields are declared in a single
            ''' unbroken run.
            ''' </summary>
            Private _CR1 As String
            Private _CR2 As String
            Private _CR3 As String
            Private _CR4 As String
            Private _CR5 As String
            Private _CR6 As String
            Private _CR7 As String
            Private _CR8 As String
            Private _CR9 As String
            Private _CR10 As String
            Private _CR11 As String
            Private _CR12 As String
            Private _CR13 As String
            Private _CR14 As String
            Private _CR15 As String
            Private _CR16 As String
            Private _CR17 As String
            Private _CR18 As String
            Private _CR19 As String
            ''' <summary>
            ''' With _CR20, each group covers indexes 1 to 20 with no gap and no duplicate. Each
            ''' property depends on this, because every getter and setter names its own field
            ''' directly.
            ''' </summary>
            Private _CR20 As String

            ''' <summary>
            ''' Every mark getter in Nota works the same way. When the field is empty, the getter
            ''' replaces it with valor and returns that. The replacement is written into the
            ''' field, so reading a mark changes the object's state. Example: set CAP1 to "   ",
            ''' then read CAP1. The read returns valor, and from then on the field holds that
            ''' value instead of the spaces.
            ''' </summary>
            Public Property CAP1() As String
                Get
                    ' The test is whatever NullOrWhiteSpace reports for the field. A blank mark
                    ' and an unset mark are treated the same, and both show the default.
                    If _CAP1.NullOrWhiteSpace Then
                        ' This assignment fixes the default at the moment of the first read. If
                        ' valor changes later, a mark already read keeps the old value until
                        ' it is set empty again. If valor is itself empty, the field stays
                        ' empty and every read falls back again.
                        _CAP1 = valor
                    End If
                    ' Returning the field after the optional assignment keeps the returned value
                    ' and the stored value the same. A mark that is not blank comes back exactly
                    ' as it was set, including any surrounding spaces.
                    Return _CAP1
                End Get

                Set(ByVal value As String)
                    ' The setter stores the value exactly as given, with no trimming or checking.
                    ' Assigning Nothing or a blank string does not stick: the next read brings
                    ' back valor. So a caller cannot make a mark read back as blank while
                    ' valor holds text.
                    _CAP1 = value
                End Set
            End Property
            ''' <summary>
            ''' Example with valor set to "-": a new row reads CAP2 as "-". After CAP2 = "14", it
            ''' reads "14". After CAP2 = Nothing, it reads "-" again, and the field now holds "-".
            ''' </summary>
            Public Property CAP2() As String
                Get
                    ' The same check as in CAP1: a blank CAP2 is replaced on read and keeps the
                    ' replacement.
                    If _CAP2.NullOrWhiteSpace Then
                        ' Once valor has been written here and is not blank, the test above finds
                        ' text on every later read. The branch therefore runs only once each time
                        ' the field is emptied.
                        _CAP2 = valor
                    End If
                    Return _CAP2
                End Get

                Set(ByVal value As String)
                    ' Assigning CAP2 after it has been read overwrites the stored fallback. The
                    ' write-back on read therefore never stops a later update from taking effect.
                    _CAP2 = value
                End Set
            End Property
            Public Property CAP3() As String
                Get
                    ' NullOrWhiteSpace is called as an extension method, so the field is passed to
                    ' it as an argument rather than dereferenced. A field holding Nothing does not
                    ' fail at this call site; how Nothing is judged is up to that method.
                    If _CAP3.NullOrWhiteSpace Then
                        _CAP3 = valor
                    End If
                    ' When the first read stores text, every later read returns that same string,
                    ' even if valor changes in between. If valor was blank at the first read, a
                    ' later read can still pick up a newer valor.
                    Return _CAP3
                End Get

                Set(ByVal value As String)
                    _CAP3 = value
                End Set
            End Property
            Public Property CAP4() As String
                Get
                    ' Order matters: valor has to hold text before the first read of an empty
                    ' mark. Reading CAP4 while valor is still Nothing leaves the field Nothing.
                    ' The value that sticks is whatever valor holds at the first read after it
                    ' gets text.
                    If _CAP4.NullOrWhiteSpace Then
                        _CAP4 = valor
                    End If
                    Return _CAP4
                End Get
                Set(ByVal value As String)
                    _CAP4 = value
                End Set
            End Property
            Public Property CAP5() As String
                Get
                    If _CAP5.NullOrWhiteSpace Then
                        _CAP5 = valor
                    End If
                    ' Because the getter writes, code that only displays marks still changes the
                    ' row. A row that has been read once will differ from a fresh row in every
                    ' mark that was empty before the read.
                    Return _CAP5
                End Get
                Set(ByVal value As String)
                    _CAP5 = value
                End Set
            End Property
            Public Property CAP6() As String
                Get
                    If _CAP6.NullOrWhiteSpace Then
                        _CAP6 = valor
                    End If
                    Return _CAP6
                End Get
                Set(ByVal value As String)
                    ' Setting CAP6 does not touch valor, and setting valor does not touch CAP6.
                    ' The two meet only inside the getter.
                    _CAP6 = value
                End Set
            End Property
            ''' <summary>
            ''' Example: valor = "-" and CAP7 is read, so its field becomes "-". If valor is then
            ''' set to "n/a", CAP7 still reads "-" because its field is no longer blank, while an
            ''' unread, empty CAP8 reads "n/a".
            ''' </summary>
            Public Property CAP7() As String
                Get
                    If _CAP7.NullOrWhiteSpace Then
                        _CAP7 = valor
                    End If
                    Return _CAP7
                End Get
                Set(ByVal value As String)
                    _CAP7 = value
                End Set
            End Property
            Public Property CAP8() As String
                Get
                    If _CAP8.NullOrWhiteSpace Then
                        _CAP8 = valor
                    End If
                    Return _CAP8
                End Get
                Set(ByVal value As String)
                    _CAP8 = value
                End Set
            End Property
            Public Property CAP9() As String
                Get
                    If _CAP9.NullOrWhiteSpace Then
                        ' valor is a String, so this copies a reference to immutable text into the
                        ' field. Assigning a new string to valor later points valor elsewhere and
                        ' cannot change what _CAP9 already holds.
                        _CAP9 = valor
                    End If
                    Return _CAP9
                End Get
                Set(ByVal value As String)
                    _CAP9 = value
                End Set
            End Property
            Public Property CAP10() As String
                Get
                    If _CAP10.NullOrWhiteSpace Then
                        _CAP10 = valor
                    End If
                    Return _CAP10
                End Get
                Set(ByVal value As String)
                    _CAP10 = value
                End Set
            End Property
            Public Property CAP11() As String
                Get
                    If _CAP11.NullOrWhiteSpace Then
                        _CAP11 = valor
                    End If
                    Return _CAP11
                End Get
                Set(ByVal value As String)
                    _CAP11 = value
                End Set
            End Property
            Public Property CAP12() As String
                Get
                    If _CAP12.NullOrWhiteSpace Then
                        _CAP12 = valor
                    End If
                    ' The result is Nothing only when the field was empty and valor was Nothing at
                    ' the time of the read. With valor = "", the result is "", not Nothing.
                    Return _CAP12
                End Get
                Set(ByVal value As String)
                    _CAP12 = value
                End Set
            End Property
            Public Property CAP13() As String
                Get
                    If _CAP13.NullOrWhiteSpace Then
                        _CAP13 = valor
                    End If
                    Return _CAP13
                End Get
                Set(ByVal value As String)
                    _CAP13 = value
                End Set
            End Property
            ''' <summary>
            ''' The getter and setter are both Public, so any caller can read and overwrite CAP14.
            ''' No mark in this class is read-only.
            ''' </summary>
            Public Property CAP14() As String
                Get
                    If _CAP14.NullOrWhiteSpace Then
                        _CAP14 = valor
                    End If
                    Return _CAP14
                End Get
                Set(ByVal value As String)
                    _CAP14 = value
                End Set
            End Property
            Public Property CAP15() As String
                Get
                    If _CAP15.NullOrWhiteSpace Then
                        _CAP15 = valor
                    End If
                    Return _CAP15
                End Get
                Set(ByVal value As String)
                    _CAP15 = value
                End Set
            End Property
            Public Property CAP16() As String
                Get
                    If _CAP16.NullOrWhiteSpace Then
                        _CAP16 = valor
                    End If
                    Return _CAP16
                End Get
                Set(ByVal value As String)
                    _CAP16 = value
                End Set
            End Property
            Public Property CAP17() As String
                Get
                    If _CAP17.NullOrWhiteSpace Then
                        _CAP17 = valor
                    End If
                    Return _CAP17
                End Get
                Set(ByVal value As String)
                    ' Writing Nothing here is the way to make CAP17 fall back again after a read
                    ' has stored valor. The next read then takes whatever valor holds at that
                    ' moment.
                    _CAP17 = value
                End Set
            End Property
            ''' <summary>
            ''' CAP18 is the last CAP property in this run. The group continues at CAP19 and CAP20
            ''' further down, so a search for all CAP getters must cover both places.
            ''' </summary>
            Public Property CAP18() As String
                Get
                    If _CAP18.NullOrWhiteSpace Then
                        _CAP18 = valor
                    End If
                    Return _CAP18
                End Get
                Set(ByVal value As String)
                    _CAP18 = value
                End Set
            End Property
            ''' <summary>
            ''' Start of the CPE group. It follows the same rule as the CAP getters: an empty field
            ''' is filled with valor on read and keeps that value afterwards.
            ''' </summary>
            Public Property CPE1() As String
                Get
                    If _CPE1.NullOrWhiteSpace Then
                        _CPE1 = valor
                    End If
                    Return _CPE1
                End Get
                Set(ByVal value As String)
                    _CPE1 = value
                End Set
            End Property
            Public Property CPE2() As String
                Get
                    ' The CPE getters repeat the CAP test line for line and differ only in the
                    ' field name. Because every field is a String, a copy that named the wrong
                    ' field would compile and quietly read or write another column.
                    If _CPE2.NullOrWhiteSpace Then
                        _CPE2 = valor
                    End If
                    Return _CPE2
                End Get
                Set(ByVal value As String)
                    _CPE2 = value
                End Set
            End Property
            Public Property CPE3() As String
                Get
                    If _CPE3.NullOrWhiteSpace Then
                        _CPE3 = valor
                    End If
                    Return _CPE3
                End Get
                Set(ByVal value As String)
                    _CPE3 = value
                End Set
            End Property
            Public Property CPE4() As String
                Get
                    If _CPE4.NullOrWhiteSpace Then
                        _CPE4 = valor
                    End If
                    Return _CPE4
                End Get
                Set(ByVal value As String)
                    _CPE4 = value
                End Set
            End Property
            Public Property CPE5() As String
                Get
                    ' Example: with valor = "-" and CPE5 = "9,5", the read returns "9,5" and
                    ' leaves the field untouched, because the test only replaces a field it judges
                    ' empty.
                    If _CPE5.NullOrWhiteSpace Then
                        _CPE5 = valor
                    End If
                    Return _CPE5
                End Get
                Set(ByVal value As String)
                    _CPE5 = value
                End Set
            End Property
            Public Property CPE6() As String
                Get
                    If _CPE6.NullOrWhiteSpace Then
                        _CPE6 = valor
                    End If
                    Return _CPE6
                End Get
                Set(ByVal value As String)
                    _CPE6 = value
                End Set
            End Property
            Public Property CPE7() As String
                Get
                    ' Each getter touches only its own field and valor. Reading CPE7 leaves every
                    ' other mark as it was, so a row's fields are filled one at a time as they are
                    ' read.
                    If _CPE7.NullOrWhiteSpace Then
                        _CPE7 = valor
                    End If
                    Return _CPE7
                End Get
                Set(ByVal value As String)
                    _CPE7 = value
                End Set
            End Property
            Public Property CPE8() As String
                Get
                    If _CPE8.NullOrWhiteSpace Then
                        _CPE8 = valor
                    End If
                    Return _CPE8
                End Get
                Set(ByVal value As String)
                    _CPE8 = value
                End Set
            End Property
            Public Property CPE9() As String
                Get
                    If _CPE9.NullOrWhiteSpace Then
                        ' valor is an instance field, not Shared, so each row's empty marks fall
                        ' back to that row's own valor. Two rows with different valor values show
                        ' different text for the same unset mark.
                        _CPE9 = valor
                    End If
                    Return _CPE9
                End Get
                Set(ByVal value As String)
                    _CPE9 = value
                End Set
            End Property
            Public Property CPE10() As String
                Get
                    If _CPE10.NullOrWhiteSpace Then
                        _CPE10 = valor
                    End If
                    Return _CPE10
                End Get
                Set(ByVal value As String)
                    _CPE10 = value
                End Set
            End Property
            Public Property CPE11() As String
                Get
                    If _CPE11.NullOrWhiteSpace Then
                        _CPE11 = valor
                    End If
                    Return _CPE11
                End Get
                Set(ByVal value As String)
                    _CPE11 = value
                End Set
            End Property
            Public Property CPE12() As String
                Get
                    If _CPE12.NullOrWhiteSpace Then
                        ' The test works on the text itself, with no conversion to a number, so
                        ' this class never interprets a mark's value. Whether a mark such as "0"
                        ' counts as empty depends only on NullOrWhiteSpace.
                        _CPE12 = valor
                    End If
                    Return _CPE12
                End Get
                Set(ByVal value As String)
                    _CPE12 = value
                End Set
            End Property
            Public Property CPE13() As String
                Get
                    If _CPE13.NullOrWhiteSpace Then
                        _CPE13 = valor
                    End If
                    Return _CPE13
                End Get
                Set(ByVal value As String)
                    _CPE13 = value
                End Set
            End Property
            Public Property CPE14() As String
                Get
                    If _CPE14.NullOrWhiteSpace Then
                        _CPE14 = valor
                    End If
                    Return _CPE14
                End Get
                Set(ByVal value As String)
                    _CPE14 = value
                End Set
            End Property
            Public Property CPE15() As String
                Get
                    If _CPE15.NullOrWhiteSpace Then
                        _CPE15 = valor
                    End If
                    Return _CPE15
                End Get
                Set(ByVal value As String)
                    ' No event or notification is raised when a mark is set. Anything that already
                    ' read CPE15 keeps its old copy until it reads the property again.
                    _CPE15 = value
                End Set
            End Property
            Public Property CPE16() As String
                Get
                    If _CPE16.NullOrWhiteSpace Then
                        _CPE16 = valor
                    End If
                    Return _CPE16
                End Get
                Set(ByVal value As String)
                    _CPE16 = value
                End Set
            End Property
            ''' <summary>
            ''' Start of the CF group. A blank or unset CF mark reads as valor, and reading it
            ''' stores that value in the field.
            ''' </summary>
            Public Property CF1() As String
                Get
                    If _CF1.NullOrWhiteSpace Then
                        _CF1 = valor
                    End If
                    Return _CF1
                End Get
                Set(ByVal value As String)
                    _CF1 = value
                End Set
            End Property
            Public Property CF2() As String
                Get
                    ' A CF mark set to an empty string and a CF mark never set give the same read
                    ' result. From CF2 alone, a caller cannot tell whether the value came from the
                    ' row or from valor.
                    If _CF2.NullOrWhiteSpace Then
                        _CF2 = valor
                    End If
                    Return _CF2
                End Get
                Set(ByVal value As String)
                    _CF2 = value
                End Set
            End Property
            Public Property CF3() As String
                Get
                    If _CF3.NullOrWhiteSpace Then
                        _CF3 = valor
                    End If
                    Return _CF3
                End Get
                Set(ByVal value As String)
                    _CF3 = value
                End Set
            End Property
            Public Property CF4() As String
                Get
                    If _CF4.NullOrWhiteSpace Then
                        _CF4 = valor
                    End If
                    Return _CF4
                End Get
                Set(ByVal value As String)
                    _CF4 = value
                End Set
            End Property
            Public Property CF5() As String
                Get
                    ' Example: one consumer reads CF5 with valor = "-", then valor is changed to
                    ' "x" and a second consumer reads it. Both see "-", because the first read
                    ' stored it.
                    If _CF5.NullOrWhiteSpace Then
                        _CF5 = valor
                    End If
                    Return _CF5
                End Get
                Set(ByVal value As String)
                    _CF5 = value
                End Set
            End Property
            Public Property CF6() As String
                Get
                    If _CF6.NullOrWhiteSpace Then
                        _CF6 = valor
                    End If
                    Return _CF6
                End Get
                Set(ByVal value As String)
                    _CF6 = value
                End Set
            End Property
            Public Property CF7() As String
                Get
                    If _CF7.NullOrWhiteSpace Then
                        _CF7 = valor
                    End If
                    Return _CF7
                End Get
                Set(ByVal value As String)
                    _CF7 = value
                End Set
            End Property
            Public Property CF8() As String
                Get
                    ' Only reads through the property fill the field. A row that is never read
                    ' keeps Nothing in _CF8 whatever valor holds.
                    If _CF8.NullOrWhiteSpace Then
                        _CF8 = valor
                    End If
                    Return _CF8
                End Get
                Set(ByVal value As String)
                    _CF8 = value
                End Set
            End Property
            Public Property CF9() As String
                Get
                    If _CF9.NullOrWhiteSpace Then
                        _CF9 = valor
                    End If
                    Return _CF9
                End Get
                Set(ByVal value As String)
                    _CF9 = value
                End Set
            End Property
            Public Property CF10() As String
                Get
                    If _CF10.NullOrWhiteSpace Then
                        _CF10 = valor
                    End If
                    Return _CF10
                End Get
                Set(ByVal value As String)
                    ' If CF10 is set to the same text valor holds, reads give the same result as
                    ' an empty mark until valor changes. After that, only a mark that is still
                    ' empty follows the new valor.
                    _CF10 = value
                End Set
            End Property
            Public Property CF11() As String
                Get
                    If _CF11.NullOrWhiteSpace Then
                        _CF11 = valor
                    End If
                    Return _CF11
                End Get
                Set(ByVal value As String)
                    _CF11 = value
                End Set
            End Property
            Public Property CF12() As String
                Get
                    If _CF12.NullOrWhiteSpace Then
                        _CF12 = valor
                    End If
                    Return _CF12
                End Get
                Set(ByVal value As String)
                    _CF12 = value
                End Set
            End Property
            Public Property CF13() As String
                Get
                    If _CF13.NullOrWhiteSpace Then
                        _CF13 = valor
                    End If
                    Return _CF13
                End Get
                Set(ByVal value As String)
                    ' The setter has no effect beyond its one field. Assigning the same text twice
                    ' leaves the row exactly as one assignment did.
                    _CF13 = value
                End Set
            End Property
            Public Property CF14() As String
                Get
                    If _CF14.NullOrWhiteSpace Then
                        _CF14 = valor
                    End If
                    Return _CF14
                End Get
                Set(ByVal value As String)
                    _CF14 = value
                End Set
            End Property
            Public Property CF15() As String
                Get
                    If _CF15.NullOrWhiteSpace Then
                        _CF15 = valor
                    End If
                    Return _CF15
                End Get
                Set(ByVal value As String)
                    _CF15 = value
                End Set
            End Property
            Public Property CF16() As String
                Get
                    If _CF16.NullOrWhiteSpace Then
                        _CF16 = valor
                    End If
                    Return _CF16
                End Get
                Set(ByVal value As String)
                    _CF16 = value
                End Set
            End Property
            Public Property CF17() As String
                Get
                    If _CF17.NullOrWhiteSpace Then
                        _CF17 = valor
                    End If
                    Return _CF17
                End Get
                Set(ByVal value As String)
                    _CF17 = value
                End Set
            End Property
            Public Property CF18() As String
                Get
                    If _CF18.NullOrWhiteSpace Then
                        _CF18 = valor
                    End If
                    Return _CF18
                End Get
                Set(ByVal value As String)
                    _CF18 = value
                End Set
            End Property
            ''' <summary>
            ''' CPE17 and CPE18 belong to the CPE group that starts with CPE1, even though they are
            ''' placed after CF18. They use the same fallback.
            ''' </summary>
            Public Property CPE17() As String
                Get
                    ' CPE17 tests and writes _CPE17, which is declared with the trailing fields
                    ' after the CF run. The property and its field sit far apart, so a rename or a
                    ' change must be made in both places.
                    If _CPE17.NullOrWhiteSpace Then
                        _CPE17 = valor
                    End If
                    Return _CPE17
                End Get
                Set(ByVal value As String)
                    _CPE17 = value
                End Set
            End Property
            Public Property CPE18() As String
                Get
                    If _CPE18.NullOrWhiteSpace Then
                        _CPE18 = valor
                    End If
                    Return _CPE18
                End Get
                Set(ByVal value As String)
                    _CPE18 = value
                End Set
            End Property
            ''' <summary>
            ''' CAP19 and CAP20 complete the CAP group that starts with CAP1. Their getters store
            ''' valor in the field on the first read of an empty field, like the others.
            ''' </summary>
            Public Property CAP19() As String
                Get
                    If _CAP19.NullOrWhiteSpace Then
                        _CAP19 = valor
                    End If
                    Return _CAP19
                End Get
                Set(ByVal value As String)
                    _CAP19 = value
                End Set
            End Property
            Public Property CAP20() As String
                Get
                    ' Example: with valor = "" and CAP20 unset, the field becomes "" on read and
                    ' the result is "" rather than Nothing. A caller that checks only for Nothing
                    ' would treat this mark as supplied.
                    If _CAP20.NullOrWhiteSpace Then
                        _CAP20 = valor
                    End If
                    Return _CAP20
                End Get
                Set(ByVal value As String)
                    _CAP20 = value
                End Set
            End Property
            ''' <summary>
            ''' CF19 and CF20 complete the CF group. Same fallback and write-back as the other CF
            ''' getters.
            ''' </summary>
            Public Property CF19() As String
                Get
                    If _CF19.NullOrWhiteSpace Then
                        _CF19 = valor
                    End If
                    Return _CF19
                End Get
                Set(ByVal value As String)
                    ' Storing text in CF19 before any read means the fallback never runs for this
                    ' mark, as long as the text is not judged empty.
                    _CF19 = value
                End Set
            End Property
            Public Property CF20() As String
                Get
                    If _CF20.NullOrWhiteSpace Then
                        _CF20 = valor
                    End If
                    Return _CF20
                End Get
                Set(ByVal value As String)
                    _CF20 = value
                End Set
            End Property
            ''' <summary>
            ''' CPE19 and CPE20 complete the CPE group, giving it twenty members like the other
            ''' groups.
            ''' </summary>
            Public Property CPE19() As String
                Get
                    If _CPE19.NullOrWhiteSpace Then
                        _CPE19 = valor
                    End If
                    ' As with the others, the returned string is the one now stored in _CPE19, so
                    ' the property and the field agree after every read.
                    Return _CPE19
                End Get
                Set(ByVal value As String)
                    _CPE19 = value
                End Set
            End Property
            Public Property CPE20() As String
                Get
                    If _CPE20.NullOrWhiteSpace Then
                        _CPE20 = valor
                    End If
                    Return _CPE20
                End Get
                Set(ByVal value As String)
                    _CPE20 = value
                End Set
            End Property
            ''' <summary>
            ''' Start of the CR group, indexes 1 to 20. Like every other mark, an empty CR field
            ''' reads as valor and keeps that value once read.
            ''' </summary>
            Public Property CR1() As String
                Get
                    If _CR1.NullOrWhiteSpace Then
                        _CR1 = valor
                    End If
                    Return _CR1
                End Get
                Set(ByVal value As String)
                    _CR1 = value
                End Set
            End Property
            ''' <summary>
            ''' From CR1 on, the properties run through indexes 1 to 20 in order, each right after
            ''' the one before. The CR getters can be checked against their fields by reading
            ''' straight down.
            ''' </summary>
            Public Property CR2() As String
                Get
                    If _CR2.NullOrWhiteSpace Then
                        _CR2 = valor
                    End If
                    Return _CR2
                End Get
                Set(ByVal value As String)
                    _CR2 = value
                End Set
            End Property
            Public Property CR3() As String
                Get
                    If _CR3.NullOrWhiteSpace Then
                        _CR3 = valor
                    End If
                    Return _CR3
                End Get
                Set(ByVal value As String)
                    _CR3 = value
                End Set
            End Property
            Public Property CR4() As String
                Get
                    If _CR4.NullOrWhiteSpace Then
                        _CR4 = valor
                    End If
                    Return _CR4
                End Get
                Set(ByVal value As String)
                    _CR4 = value
                End Set
            End Property
            Public Property CR5() As String
                Get
                    If _CR5.NullOrWhiteSpace Then
                        ' valor is declared Friend, so only code in the same assembly can assign
                        ' it. From any other assembly the fallback for CR5 and every other mark
                        ' cannot be changed.
                        _CR5 = valor
                    End If
                    Return _CR5
                End Get
                Set(ByVal value As String)
                    _CR5 = value
                End Set
            End Property
            Public Property CR6() As String
                Get
                    If _CR6.NullOrWhiteSpace Then
                        _CR6 = valor
                    End If
                    Return _CR6
                End Get
                Set(ByVal value As String)
                    _CR6 = value
                End Set
            End Property
            Public Property CR7() As String
                Get
                    If _CR7.NullOrWhiteSpace Then
                        _CR7 = valor
                    End If
                    Return _CR7
                End Get
                Set(ByVal value As String)
                    _CR7 = value
                End Set
            End Property
            Public Property CR8() As String
                Get
                    If _CR8.NullOrWhiteSpace Then
                        ' A row reused for another student keeps the fallback stored by earlier
                        ' reads. To reuse a Nota, each mark must be set again or reset to Nothing;
                        ' otherwise a new row has to be created.
                        _CR8 = valor
                    End If
                    Return _CR8
                End Get
                Set(ByVal value As String)
                    _CR8 = value
                End Set
            End Property
            Public Property CR9() As String
                Get
                    If _CR9.NullOrWhiteSpace Then
                        _CR9 = valor
                    End If
                    Return _CR9
                End Get
                Set(ByVal value As String)
                    _CR9 = value
                End Set
            End Property
            Public Property CR10() As String
                Get
                    If _CR10.NullOrWhiteSpace Then
                        _CR10 = valor
                    End If
                    Return _CR10
                End Get
                Set(ByVal value As String)
                    _CR10 = value
                End Set
            End Property
            Public Property CR11() As String
                Get
                    If _CR11.NullOrWhiteSpace Then
                        ' Worked sequence for CR11 with valor = "-": set CR11 = "  ", set CR11 =
                        ' "7", then read. The result is "7", because only the value present at the
                        ' time of the read is tested.
                        _CR11 = valor
                    End If
                    Return _CR11
                End Get
                Set(ByVal value As String)
                    _CR11 = value
                End Set
            End Property
            Public Property CR12() As String
                Get
                    If _CR12.NullOrWhiteSpace Then
                        _CR12 = valor
                    End If
                    Return _CR12
                End Get
                Set(ByVal value As String)
                    _CR12 = value
                End Set
            End Property
            Public Property CR13() As String
                Get
                    If _CR13.NullOrWhiteSpace Then
                        _CR13 = valor
                    End If
                    Return _CR13
                End Get
                Set(ByVal value As String)
                    _CR13 = value
                End Set
            End Property
            Public Property CR14() As String
                Get
                    If _CR14.NullOrWhiteSpace Then
                        ' This is the only place that fills _CR14 without a caller assigning it.
                        ' After it runs, the field no longer shows whether a value was ever
                        ' supplied.
                        _CR14 = valor
                    End If
                    Return _CR14
                End Get
                Set(ByVal value As String)
                    _CR14 = value
                End Set
            End Property
            Public Property CR15() As String
                Get
                    If _CR15.NullOrWhiteSpace Then
                        _CR15 = valor
                    End If
                    Return _CR15
                End Get
                Set(ByVal value As String)
                    _CR15 = value
                End Set
            End Property
            Public Property CR16() As String
                Get
                    If _CR16.NullOrWhiteSpace Then
                        _CR16 = valor
                    End If
                    Return _CR16
                End Get
                Set(ByVal value As String)
                    _CR16 = value
                End Set
            End Property
            Public Property CR17() As String
                Get
                    If _CR17.NullOrWhiteSpace Then
                        ' Every getter in the CR run gives the same result as CR1 for the same
                        ' inputs. The index changes only which field is tested and returned.
                        _CR17 = valor
                    End If
                    Return _CR17
                End Get
                Set(ByVal value As String)
                    _CR17 = value
                End Set
            End Property
            Public Property CR18() As String
                Get
                    If _CR18.NullOrWhiteSpace Then
                        _CR18 = valor
                    End If
                    Return _CR18
                End Get
                Set(ByVal value As String)
                    _CR18 = value
                End Set
            End Property
            Public Property CR19() As String
                Get
                    If _CR19.NullOrWhiteSpace Then
                        ' The fallback is checked on every read, not once per row. A mark cleared
                        ' back to Nothing after reads is filled again on the next read from the
                        ' current valor.
                        _CR19 = valor
                    End If
                    Return _CR19
                End Get
                Set(ByVal value As String)
                    _CR19 = value
                End Set
            End Property
            Public Property CR20() As String
                Get
                    If _CR20.NullOrWhiteSpace Then
                        _CR20 = valor
                    End If
                    ' Once all eighty getters have run with valor holding text, no field is empty
                    ' any more, and the row's marks no longer depend on valor at all.
                    Return _CR20
                End Get
                Set(ByVal value As String)
                    ' Storing a blank CR20 only lasts until the next read, which puts valor
                    ' back in its place.
                    _CR20 = value
                End Set
            End Property

            ''' <summary>
            ''' These three properties have no fallback. They read as Nothing until set, and a blank
            ''' value is returned as stored, not replaced by valor.
            ''' </summary>
            Property Averbamentos() As String
            ''' <summary>
            ''' Num_Matricula is a String, so leading zeros and separators are kept exactly as
            ''' given. Nothing in this class parses or checks it.
            ''' </summary>
            Property Num_Matricula() As String
            ''' <summary>
            ''' Nome is declared on Nota, not inherited from Disciplina, so each row holds its own
            ''' value. Reading it never writes to the row.
            ''' </summary>
            Property Nome() As String

        End Class
    End Class


End Class
End Namespace
