Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos

    Partial Public Class EA031SemFaltas
        Inherits Telerik.Reporting.Report

        Partial Public Class Formula

            Partial Public Class Percentagem

                ''' <summary>
                ''' Each property pairs a plain setter with a getter that turns a blank value into
                ''' "0". The values stay text. Nothing here parses them or checks that they are
                ''' numbers or inside any range, so "abc" or "150" is stored and returned as set.
                ''' </summary>
                Public Property TN_Disc9 As System.String
                    Get
                        ' The fallback is written back into the field, not just returned. After
                        ' the first read of a blank value, the field itself holds "0" and later
                        ' reads skip this branch. Any evaluation of the getter makes that write,
                        ' including one from a debugger watch. Code that looks at the field after
                        ' a read sees "0" rather than the blank that was set.
                        If _TN_Disc9.NullOrWhiteSpace Then _TN_Disc9 = "0"
                        ' For example, after setting "12" every read returns "12" and leaves the
                        ' field alone. After setting a blank value that NullOrWhiteSpace flags,
                        ' the first read stores and returns "0".
                        Return _TN_Disc9
                    End Get
                    Set(value As System.String)
                        ' The setter keeps the value exactly as given, blank and Nothing included,
                        ' because the substitution happens only on read. Setting "" after a read
                        ' that stored "0" therefore replaces the "0", and the next read
                        ' substitutes "0" again.
                        _TN_Disc9 = value
                    End Set
                End Property

                ''' <summary>
                ''' From here on every property repeats the getter and setter of TN_Disc9 with only
                ''' the field changed. A change to the blank rule has to be made in each copy, or
                ''' properties will start treating blanks differently.
                ''' </summary>
                Public Property TN_Disc10 As System.String
                    Get
                        ' The blank test runs on every read, not only the first, so a blank stored
                        ' by a later set is caught again. A field already holding "0" or other
                        ' text costs one NullOrWhiteSpace call and is returned untouched.
                        If _TN_Disc10.NullOrWhiteSpace Then _TN_Disc10 = "0"
                        ' When the branch above fired, the value returned here is the "0" just
                        ' written, so right after any read the stored field and the returned text
                        ' are equal.
                        Return _TN_Disc10
                    End Get
                    Set(value As System.String)
                        ' No trimming or other normalising happens on the way in, so a value such
                        ' as " 7 " keeps its spaces. The getter changes a value only when
                        ' NullOrWhiteSpace flags it.
                        _TN_Disc10 = value
                    End Set
                End Property

                ''' <summary>
                ''' Being typed as String, TN_Disc11 keeps decimal text exactly as written. "12,5"
                ''' and "12.5" are both stored and returned without any culture-based parsing inside
                ''' this property.
                ''' </summary>
                Public Property TN_Disc11 As System.String
                    Get
                        ' When _TN_Disc11 is Nothing the call still runs, because a Visual Basic
                        ' extension method receives the instance as an argument instead of being
                        ' invoked on it. Whether Nothing then turns into "0" is settled inside
                        ' NullOrWhiteSpace.
                        If _TN_Disc11.NullOrWhiteSpace Then _TN_Disc11 = "0"
                        ' Trace for TN_Disc11: set "3" and a read returns "3". Set "   " and the
                        ' first read stores and returns "0". Set "4" and a read returns "4", with
                        ' the branch skipped.
                        Return _TN_Disc11
                    End Get
                    Set(value As System.String)
                        ' Copying between properties carries the substituted value. Suppose
                        ' TN_Disc10 holds a blank that NullOrWhiteSpace flags and has never been
                        ' read. Then TN_Disc11 = TN_Disc10 first reads TN_Disc10, so TN_Disc11
                        ' receives "0" and TN_Disc10's own field now holds "0" too.
                        _TN_Disc11 = value
                    End Set
                End Property

                ''' <summary>
                ''' Because reading has a side effect, code that reads every public property of this
                ''' class leaves each blank field holding "0" afterwards. Reading by reflection to
                ''' fill a row is one example.
                ''' </summary>
                Public Property TN_Disc12 As System.String
                    Get
                        ' The "0" written here is a string literal, which .NET interns, so fields
                        ' filled by the fallback can share one instance. Strings are immutable, so
                        ' that sharing never lets one property alter another.
                        If _TN_Disc12.NullOrWhiteSpace Then _TN_Disc12 = "0"
                        ' The result is still text, so combining two of these properties with +
                        ' concatenates. A blank TN_Disc12 and a TN_Disc13 of "5" give "0" + "5" =
                        ' "05", not 5, so arithmetic needs a conversion in the caller.
                        Return _TN_Disc12
                    End Get
                    Set(value As System.String)
                        ' The setter raises no event and sends no notification, so anything
                        ' holding a value read earlier keeps the old text until it reads TN_Disc12
                        ' again.
                        _TN_Disc12 = value
                    End Set
                End Property

                ''' <summary>
                ''' Setting TN_Disc13 to "0" and setting it to a flagged blank both read as "0".
                ''' Only the blank case makes the getter write to the field; with "0" already stored
                ''' the branch is skipped.
                ''' </summary>
                Public Property TN_Disc13 As System.String
                    Get
                        ' Suppose Nothing was set and NullOrWhiteSpace flags it. Then an Is
                        ' Nothing test on _TN_Disc13 inside this class gives True before the first
                        ' read and False after it, because the read replaces Nothing with "0".
                        If _TN_Disc13.NullOrWhiteSpace Then _TN_Disc13 = "0"
                        Return _TN_Disc13
                    End Get
                    Set(value As System.String)
                        ' The setter stores the reference it is given, and a later read returns
                        ' that same reference when it is not blank.
                        _TN_Disc13 = value
                    End Set
                End Property

                Public Property TN_Disc14 As System.String
                    Get
                        ' The test and the write are separate steps, so two threads reading a
                        ' blank TN_Disc14 at once may both write "0". Both write the same literal,
                        ' so the field ends as "0" either way.
                        If _TN_Disc14.NullOrWhiteSpace Then _TN_Disc14 = "0"
                        Return _TN_Disc14
                    End Get
                    Set(value As System.String)
                        _TN_Disc14 = value
                    End Set
                End Property

                Public Property TN_Disc15 As System.String
                    Get
                        ' Values compared or sorted as text follow string order, not numeric
                        ' order, so "10" sorts before "9". A caller ranking TN_Disc15 values by
                        ' size has to convert them first.
                        If _TN_Disc15.NullOrWhiteSpace Then _TN_Disc15 = "0"
                        ' The fallback lets a numeric conversion of a blank TN_Disc15 succeed:
                        ' CInt of the returned "0" gives 0, whereas CInt("") throws an
                        ' InvalidCastException. Text such as "abc" still reaches the caller and
                        ' fails there.
                        Return _TN_Disc15
                    End Get
                    Set(value As System.String)
                        ' A set replaces any earlier value outright. Set "8", then set a flagged
                        ' blank, and the next read stores and returns "0"; "8" is no longer held
                        ' anywhere in this property.
                        _TN_Disc15 = value
                    End Set
                End Property

                Public Property TN_Disc16 As System.String
                    Get
                        If _TN_Disc16.NullOrWhiteSpace Then _TN_Disc16 = "0"
                        Return _TN_Disc16
                    End Get
                    Set(value As System.String)
                        ' Assigning TN_Disc16 its own current value, as in x.TN_Disc16 =
                        ' x.TN_Disc16, still changes a flagged blank. The read turns it into "0"
                        ' and the set then stores that "0".
                        _TN_Disc16 = value
                    End Set
                End Property

                ''' <summary>
                ''' PN_Disc1 to PN_Disc16 follow the same read-time fallback, so an index that was
                ''' never set reads like one explicitly set to "0" whenever NullOrWhiteSpace holds
                ''' for it.
                ''' </summary>
                Public Property PN_Disc1 As System.String
                    Get
                        ' Only a True from NullOrWhiteSpace leads to the fallback. Any other text,
                        ' such as "0.0" or "-", is returned exactly as stored, so "0" is not the
                        ' only zero-like value a caller can get back.
                        If _PN_Disc1.NullOrWhiteSpace Then _PN_Disc1 = "0"
                        Return _PN_Disc1
                    End Get
                    Set(value As System.String)
                        _PN_Disc1 = value
                    End Set
                End Property

                Public Property PN_Disc2 As System.String
                    Get
                        ' For a blank PN_Disc2, text built from the result shows the fallback:
                        ' PN_Disc2 & "%" gives "0%". The raw blank would have given "%" or " %".
                        If _PN_Disc2.NullOrWhiteSpace Then _PN_Disc2 = "0"
                        Return _PN_Disc2
                    End Get
                    Set(value As System.String)
                        ' Setting PN_Disc2 never reads the old value, so overwriting a blank that
                        ' was never read leaves no trace of it. Only a read made before the set
                        ' would have turned it into "0".
                        _PN_Disc2 = value
                    End Set
                End Property

                Public Property PN_Disc3 As System.String
                    Get
                        ' The only text this getter ever creates itself is "0". Any other result
                        ' is exactly what was last passed to the setter.
                        If _PN_Disc3.NullOrWhiteSpace Then _PN_Disc3 = "0"
                        Return _PN_Disc3
                    End Get
                    Set(value As System.String)
                        _PN_Disc3 = value
                    End Set
                End Property

                Public Property PN_Disc4 As System.String
                    Get
                        ' Two reads of PN_Disc4 with no set in between return equal text. The
                        ' first may write "0", and the second then returns that same stored "0",
                        ' whichever way its own check goes.
                        If _PN_Disc4.NullOrWhiteSpace Then _PN_Disc4 = "0"
                        Return _PN_Disc4
                    End Get
                    Set(value As System.String)
                        _PN_Disc4 = value
                    End Set
                End Property

                Public Property PN_Disc5 As System.String
                    Get
                        If _PN_Disc5.NullOrWhiteSpace Then _PN_Disc5 = "0"
                        Return _PN_Disc5
                    End Get
                    Set(value As System.String)
                        ' The setter accepts Nothing as readily as text. A caller passing Nothing
                        ' to clear PN_Disc5 gets "0" back on the next read if NullOrWhiteSpace
                        ' flags Nothing, and Nothing itself otherwise.
                        _PN_Disc5 = value
                    End Set
                End Property

                Public Property PN_Disc6 As System.String
                    Get
                        If _PN_Disc6.NullOrWhiteSpace Then _PN_Disc6 = "0"
                        Return _PN_Disc6
                    End Get
                    Set(value As System.String)
                        _PN_Disc6 = value
                    End Set
                End Property

                Public Property PN_Disc7 As System.String
                    Get
                        ' Only the getter substitutes, so a serialiser that reads fields would see
                        ' a never-read blank as stored. One that reads this property would see "0"
                        ' and leave the field changed.
                        If _PN_Disc7.NullOrWhiteSpace Then _PN_Disc7 = "0"
                        Return _PN_Disc7
                    End Get
                    Set(value As System.String)
                        _PN_Disc7 = value
                    End Set
                End Property

                Public Property PN_Disc8 As System.String
                    Get
                        If _PN_Disc8.NullOrWhiteSpace Then _PN_Disc8 = "0"
                        Return _PN_Disc8
                    End Get
                    Set(value As System.String)
                        _PN_Disc8 = value
                    End Set
                End Property

                Public Property PN_Disc9 As System.String
                    Get
                        If _PN_Disc9.NullOrWhiteSpace Then _PN_Disc9 = "0"
                        Return _PN_Disc9
                    End Get
                    Set(value As System.String)
                        _PN_Disc9 = value
                    End Set
                End Property

                Public Property PN_Disc10 As System.String
                    Get
                        If _PN_Disc10.NullOrWhiteSpace Then _PN_Disc10 = "0"
                        Return _PN_Disc10
                    End Get
                    Set(value As System.String)
                        _PN_Disc10 = value
                    End Set
                End Property

                Public Property PN_Disc11 As System.String
                    Get
                        If _PN_Disc11.NullOrWhiteSpace Then _PN_Disc11 = "0"
                        Return _PN_Disc11
                    End Get
                    Set(value As System.String)
                        _PN_Disc11 = value
                    End Set
                End Property

                Public Property PN_Disc12 As System.String
                    Get
                        If _PN_Disc12.NullOrWhiteSpace Then _PN_Disc12 = "0"
                        Return _PN_Disc12
                    End Get
                    Set(value As System.String)
                        _PN_Disc12 = value
                    End Set
                End Property

                Public Property PN_Disc13 As System.String
                    Get
                        If _PN_Disc13.NullOrWhiteSpace Then _PN_Disc13 = "0"
                        Return _PN_Disc13
                    End Get
                    Set(value As System.String)
                        _PN_Disc13 = value
                    End Set
                End Property

                Public Property PN_Disc14 As System.String
                    Get
                        If _PN_Disc14.NullOrWhiteSpace Then _PN_Disc14 = "0"
                        Return _PN_Disc14
                    End Get
                    Set(value As System.String)
                        _PN_Disc14 = value
                    End Set
                End Property

                Public Property PN_Disc15 As System.String
                    Get
                        If _PN_Disc15.NullOrWhiteSpace Then _PN_Disc15 = "0"
                        Return _PN_Disc15
                    End Get
                    Set(value As System.String)
                        _PN_Disc15 = value
                    End Set
                End Property

                Public Property PN_Disc16 As System.String
                    Get
                        If _PN_Disc16.NullOrWhiteSpace Then _PN_Disc16 = "0"
                        Return _PN_Disc16
                    End Get
                    Set(value As System.String)
                        _PN_Disc16 = value
                    End Set
                End Property

                ''' <summary>
                ''' TP_Disc1 to TP_Disc16 repeat the pattern. A read of one property never touches
                ''' another property's field, so reading in any order gives the same results.
                ''' </summary>
                Public Property TP_Disc1 As System.String
                    Get
                        ' The fallback text is fixed at "0". A caller that wants another default
                        ' for blanks, such as "-", cannot get it from TP_Disc1, because the getter
                        ' returns "0" for any flagged blank and the raw field is not exposed.
                        If _TP_Disc1.NullOrWhiteSpace Then _TP_Disc1 = "0"
                        Return _TP_Disc1
                    End Get
                    Set(value As System.String)
                        _TP_Disc1 = value
                    End Set
                End Property

                Public Property TP_Disc2 As System.String
                    Get
                        If _TP_Disc2.NullOrWhiteSpace Then _TP_Disc2 = "0"
                        Return _TP_Disc2
                    End Get
                    Set(value As System.String)
                        _TP_Disc2 = value
                    End Set
                End Property

                Public Property TP_Disc3 As System.String
                    Get
                        If _TP_Disc3.NullOrWhiteSpace Then _TP_Disc3 = "0"
                        Return _TP_Disc3
                    End Get
                    Set(value As System.String)
                        _TP_Disc3 = value
                    End Set
                End Property

                Public Property TP_Disc4 As System.String
                    Get
                        If _TP_Disc4.NullOrWhiteSpace Then _TP_Disc4 = "0"
                        Return _TP_Disc4
                    End Get
                    Set(value As System.String)
                        _TP_Disc4 = value
                    End Set
                End Property

                Public Property TP_Disc5 As System.String
                    Get
                        ' The fallback "0" has no decimal separator, so parsing it gives zero
                        ' under any culture. A stored "0,5" can parse differently depending on the
                        ' culture used.
                        If _TP_Disc5.NullOrWhiteSpace Then _TP_Disc5 = "0"
                        Return _TP_Disc5
                    End Get
                    Set(value As System.String)
                        _TP_Disc5 = value
                    End Set
                End Property

                Public Property TP_Disc6 As System.String
                    Get
                        If _TP_Disc6.NullOrWhiteSpace Then _TP_Disc6 = "0"
                        Return _TP_Disc6
                    End Get
                    Set(value As System.String)
                        _TP_Disc6 = value
                    End Set
                End Property

                Public Property TP_Disc7 As System.String
                    Get
                        If _TP_Disc7.NullOrWhiteSpace Then _TP_Disc7 = "0"
                        Return _TP_Disc7
                    End Get
                    Set(value As System.String)
                        _TP_Disc7 = value
                    End Set
                End Property

                Public Property TP_Disc8 As System.String
                    Get
                        If _TP_Disc8.NullOrWhiteSpace Then _TP_Disc8 = "0"
                        Return _TP_Disc8
                    End Get
                    Set(value As System.String)
                        _TP_Disc8 = value
                    End Set
                End Property

                Public Property TP_Disc9 As System.String
                    Get
                        If _TP_Disc9.NullOrWhiteSpace Then _TP_Disc9 = "0"
                        Return _TP_Disc9
                    End Get
                    Set(value As System.String)
                        _TP_Disc9 = value
                    End Set
                End Property

                Public Property TP_Disc10 As System.String
                    Get
                        ' Between the check and the return no other member runs. Within one
                        ' thread, a read of TP_Disc10 therefore cannot return a blank that
                        ' NullOrWhiteSpace flags.
                        If _TP_Disc10.NullOrWhiteSpace Then _TP_Disc10 = "0"
                        Return _TP_Disc10
                    End Get
                    Set(value As System.String)
                        _TP_Disc10 = value
                    End Set
                End Property

                Public Property TP_Disc11 As System.String
                    Get
                        If _TP_Disc11.NullOrWhiteSpace Then _TP_Disc11 = "0"
                        Return _TP_Disc11
                    End Get
                    Set(value As System.String)
                        _TP_Disc11 = value
                    End Set
                End Property

                Public Property TP_Disc12 As System.String
                    Get
                        If _TP_Disc12.NullOrWhiteSpace Then _TP_Disc12 = "0"
                        Return _TP_Disc12
                    End Get
                    Set(value As System.String)
                        _TP_Disc12 = value
                    End Set
                End Property

                Public Property TP_Disc13 As System.String
                    Get
                        If _TP_Disc13.NullOrWhiteSpace Then _TP_Disc13 = "0"
                        Return _TP_Disc13
                    End Get
                    Set(value As System.String)
                        _TP_Disc13 = value
                    End Set
                End Property

                Public Property TP_Disc14 As System.String
                    Get
                        If _TP_Disc14.NullOrWhiteSpace Then _TP_Disc14 = "0"
                        Return _TP_Disc14
                    End Get
                    Set(value As System.String)
                        _TP_Disc14 = value
                    End Set
                End Property

                Public Property TP_Disc15 As System.String
                    Get
                        If _TP_Disc15.NullOrWhiteSpace Then _TP_Disc15 = "0"
                        Return _TP_Disc15
                    End Get
                    Set(value As System.String)
                        _TP_Disc15 = value
                    End Set
                End Property

                Public Property TP_Disc16 As System.String
                    Get
                        If _TP_Disc16.NullOrWhiteSpace Then _TP_Disc16 = "0"
                        Return _TP_Disc16
                    End Get
                    Set(value As System.String)
                        _TP_Disc16 = value
                    End Set
                End Property

                ''' <summary>
                ''' PP_Disc1 to PP_Disc16 complete the set with the same fallback. Callers that
                ''' compare values should compare the strings returned here, since a blank that was
                ''' set has already become "0" once read.
                ''' </summary>
                Public Property PP_Disc1 As System.String
                    Get
                        ' Suppose PP_Disc1 holds "40" and the other PP properties are blank. A
                        ' caller that converts and adds all sixteen returned values gets 40, since
                        ' each blank reads as "0" rather than failing the conversion.
                        If _PP_Disc1.NullOrWhiteSpace Then _PP_Disc1 = "0"
                        Return _PP_Disc1
                    End Get
                    Set(value As System.String)
                        _PP_Disc1 = value
                    End Set
                End Property

                Public Property PP_Disc2 As System.String
                    Get
                        If _PP_Disc2.NullOrWhiteSpace Then _PP_Disc2 = "0"
                        Return _PP_Disc2
                    End Get
                    Set(value As System.String)
                        _PP_Disc2 = value
                    End Set
                End Property

                Public Property PP_Disc3 As System.String
                    Get
                        If _PP_Disc3.NullOrWhiteSpace Then _PP_Disc3 = "0"
                        Return _PP_Disc3
                    End Get
                    Set(value As System.String)
                        _PP_Disc3 = value
                    End Set
                End Property

                Public Property PP_Disc4 As System.String
                    Get
                        If _PP_Disc4.NullOrWhiteSpace Then _PP_Disc4 = "0"
                        Return _PP_Disc4
                    End Get
                    Set(value As System.String)
                        _PP_Disc4 = value
                    End Set
                End Property

                Public Property PP_Disc5 As System.String
                    Get
                        If _PP_Disc5.NullOrWhiteSpace Then _PP_Disc5 = "0"
                        Return _PP_Disc5
                    End Get
                    Set(value As System.String)
                        _PP_Disc5 = value
                    End Set
                End Property

                Public Property PP_Disc6 As System.String
                    Get
                        If _PP_Disc6.NullOrWhiteSpace Then _PP_Disc6 = "0"
                        Return _PP_Disc6
                    End Get
                    Set(value As System.String)
                        _PP_Disc6 = value
                    End Set
                End Property

                Public Property PP_Disc7 As System.String
                    Get
                        If _PP_Disc7.NullOrWhiteSpace Then _PP_Disc7 = "0"
                        Return _PP_Disc7
                    End Get
                    Set(value As System.String)
                        _PP_Disc7 = value
                    End Set
                End Property

                Public Property PP_Disc8 As System.String
                    Get
                        ' The branch writes at most once per blank. After it fires the field holds
                        ' "0", and it fires again only after a later set of another flagged blank.
                        If _PP_Disc8.NullOrWhiteSpace Then _PP_Disc8 = "0"
                        Return _PP_Disc8
                    End Get
                    Set(value As System.String)
                        _PP_Disc8 = value
                    End Set
                End Property

                Public Property PP_Disc9 As System.String
                    Get
                        If _PP_Disc9.NullOrWhiteSpace Then _PP_Disc9 = "0"
                        Return _PP_Disc9
                    End Get
                    Set(value As System.String)
                        _PP_Disc9 = value
                    End Set
                End Property

                Public Property PP_Disc10 As System.String
                    Get
                        If _PP_Disc10.NullOrWhiteSpace Then _PP_Disc10 = "0"
                        Return _PP_Disc10
                    End Get
                    Set(value As System.String)
                        _PP_Disc10 = value
                    End Set
                End Property

                Public Property PP_Disc11 As System.String
                    Get
                        If _PP_Disc11.NullOrWhiteSpace Then _PP_Disc11 = "0"
                        Return _PP_Disc11
                    End Get
                    Set(value As System.String)
                        _PP_Disc11 = value
                    End Set
                End Property

                Public Property PP_Disc12 As System.String
                    Get
                        ' Digits are not reformatted, so "0012" stays "0012". Compared as strings
                        ' it differs from "12", even though both convert to 12.
                        If _PP_Disc12.NullOrWhiteSpace Then _PP_Disc12 = "0"
                        Return _PP_Disc12
                    End Get
                    Set(value As System.String)
                        _PP_Disc12 = value
                    End Set
                End Property

                Public Property PP_Disc13 As System.String
                    Get
                        If _PP_Disc13.NullOrWhiteSpace Then _PP_Disc13 = "0"
                        Return _PP_Disc13
                    End Get
                    Set(value As System.String)
                        _PP_Disc13 = value
                    End Set
                End Property

                Public Property PP_Disc14 As System.String
                    Get
                        If _PP_Disc14.NullOrWhiteSpace Then _PP_Disc14 = "0"
                        Return _PP_Disc14
                    End Get
                    Set(value As System.String)
                        _PP_Disc14 = value
                    End Set
                End Property

                Public Property PP_Disc15 As System.String
                    Get
                        If _PP_Disc15.NullOrWhiteSpace Then _PP_Disc15 = "0"
                        Return _PP_Disc15
                    End Get
                    Set(value As System.String)
                        _PP_Disc15 = value
                    End Set
                End Property

                Public Property PP_Disc16 As System.String
                    Get
                        ' Full cycle for PP_Disc16: set "25" and it reads "25". Set a flagged
                        ' blank and the read stores and returns "0". Set "30" and it reads "30".
                        ' At no point does a read return the blank itself.
                        If _PP_Disc16.NullOrWhiteSpace Then _PP_Disc16 = "0"
                        Return _PP_Disc16
                    End Get
                    Set(value As System.String)
                        ' The setter never rejects a value: any String, including Nothing, "abc"
                        ' or a very long text, is kept. Checks on PP_Disc16 therefore have to
                        ' happen before the value is assigned.
                        _PP_Disc16 = value
                    End Set
                End Property

            End Class
        End Class
    End Class
End Namespace
