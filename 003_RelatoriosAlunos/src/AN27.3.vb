Imports Modelo
Imports Modelo.Repositorios
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN27
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Disciplina

            ''' <summary>
            ''' These header texts are plain auto-properties, with no fallback like the one the
            ''' marks in Nota use. An unset header stays Nothing rather than taking valor. Nota
            ''' inherits this class, so each mark row carries its own copy of the headers. Setting a
            ''' header on one row leaves the same header on other rows unchanged.
            ''' </summary>
            Public Property Disc17doCabecalho As String
            ''' <summary>
            ''' Disc18doCabecalho has its own backing value, separate from Disc17doCabecalho, so a
            ''' header assigned to slot 17 never shows up in slot 18. Reading a header has no side
            ''' effect, unlike reading a mark in Nota, so inspecting it leaves the row unchanged.
            ''' </summary>
            Public Property Disc18doCabecalho As String
            ''' <summary>
            ''' Assigning "" or whitespace to Disc19doCabecalho stores that text as given. No getter
            ''' replaces it, so the report receives the blank string itself and not valor or any
            ''' other default.
            ''' </summary>
            Public Property Disc19doCabecalho As String
            ''' <summary>
            ''' Disc20doCabecalho is held as text only, with no length or format check. A long
            ''' header such as a full subject name passes through this class untouched, and any
            ''' fitting of it happens outside this class.
            ''' </summary>
            Public Property Disc20doCabecalho As String
        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Backing fields start as Nothing, so a new Nota reads every mark as the fallback
            ''' until its setter is called. Only the property getters replace a blank field. Code
            ''' inside this class that reads a field such as _CAP1 directly skips that step and can
            ''' still see Nothing. Each numbered slot is a separate field, so setting CAP3 leaves
            ''' CAP4 and every other slot unchanged.
            ''' </summary>
            Private _CAP1 As String
            ''' <summary>
            ''' _CAP2 backs CAP2 only. Like every mark field, it is written from two places: the
            ''' CAP2 setter, and the CAP2 getter when the field tests blank.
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
            Private _CAP19 As String
            Private _CAP20 As String
            ''' <summary>
            ''' The CPE fields run from _CPE1 to _CPE20, one for each CPE property. No getter or
            ''' setter of one group touches a field of another group, so filling _CPE1 leaves _CAP1
            ''' as it was.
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
            Private _CPE17 As String
            Private _CPE18 As String
            Private _CPE19 As String
            Private _CPE20 As String
            ''' <summary>
            ''' _CF1 through _CF20 back the CF properties. A CF field that was assigned "" reads as
            ''' the fallback, just like one that was never assigned.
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
            Private _CF18 As String
            Private _CF19 As String
            Private _CF20 As String
            ''' <summary>
            ''' _CR1 to _CR20 back the CR properties. A value set through CR9 lands only in _CR9,
            ''' even while every other CR slot is still Nothing.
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
            Private _CR20 As String
            ''' <summary>
            ''' _FT1 to _FT20 back the FT properties. Each one is read and written only by the FT
            ''' property with the same number.
            ''' </summary>
            Private _FT1 As String
            Private _FT2 As String
            Private _FT3 As String
            Private _FT4 As String
            Private _FT5 As String
            Private _FT6 As String
            Private _FT7 As String
            Private _FT8 As String
            Private _FT9 As String
            Private _FT10 As String
            Private _FT11 As String
            Private _FT12 As String
            Private _FT13 As String
            Private _FT14 As String
            Private _FT15 As String
            Private _FT16 As String
            Private _FT17 As String
            Private _FT18 As String
            Private _FT19 As String
            Private _FT20 As String
            ''' <summary>
            ''' Four FI fields are declared here, _FI1 to _FI4, one for each of the FI properties at
            ''' the end of the class. Another FI slot would need both a field and a property written
            ''' in the same shape.
            ''' </summary>
            Private _FI1 As String
            Private _FI2 As String
            Private _FI3 As String
            Private _FI4 As String

            ''' <summary>
            ''' The initializer runs during construction, before any object-initializer assignments.
            ''' A Nota built with no assignment to this property renders shaded, and an explicit
            ''' False in an object initializer overrides the default. This flag has no blank
            ''' fallback and is independent of the marks.
            ''' </summary>
            Public Property ComSombreado As Boolean = True


            ''' <summary>
            ''' Every mark property below has the same shape: a getter that fills a blank field from
            ''' valor, and a plain setter. Reading therefore changes state. Anything that
            ''' touches a property, such as a debugger watch, a serializer or a report pass, can
            ''' write into the field. Values stay text throughout, with no parsing or range check,
            ''' so whatever string was assigned is what the report receives. Telerik Reporting reads
            ''' public properties by name, so a rename changes the name a field expression has to
            ''' use.
            ''' </summary>
            Public Property CAP1 As String
                Get
                    ' Null, empty and whitespace-only text all count as blank here, as
                    ' StringExt.NullOrWhiteSpace tests it, so a mark of "  " shows as the fallback
                    ' rather than as spaces. If valor is itself blank when copied in, the
                    ' field stays blank. The next read then tests it again and takes whatever
                    ' valor holds at that moment.
                    If StringExt.NullOrWhiteSpace(_CAP1) Then
                        ' The fallback is written back into the field, not just returned, so it is
                        ' fixed at the first blank read. For example, if _CAP1 is Nothing and
                        ' valor is "-", the first read of CAP1 stores and returns "-". If
                        ' valor later becomes "0", CAP1 still returns "-". Every mark getter
                        ' in this class writes back the same way, so valor has to hold its
                        ' intended value before the report first reads a row.
                        _CAP1 = valor
                    End If
                    ' A mark that is not blank comes back exactly as stored, with no trimming. " 7
                    ' " is returned with its spaces, because only a fully blank value triggers the
                    ' fill.
                    Return _CAP1
                End Get
                Set(ByVal value As String)
                    ' The setter stores the value as given, blank included, and applies no
                    ' fallback of its own. Assigning Nothing or whitespace after a read undoes the
                    ' stored fallback, so the next read fetches valor again.
                    _CAP1 = value
                End Set
            End Property
            ''' <summary>
            ''' The guard runs on every read, not only the first. Once the field holds non-blank
            ''' text, the If is skipped and valor is no longer consulted. For example, with _CAP2 =
            ''' "6" and valor = "-", CAP2 returns "6" on every read.
            ''' </summary>
            Public Property CAP2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP2) Then
                        _CAP2 = valor
                    End If
                    ' The value returned is whatever the field holds after the guard. It is either
                    ' the assigned mark or the copy of valor just made, never a value computed
                    ' from other slots.
                    Return _CAP2
                End Get
                Set(ByVal value As String)
                    _CAP2 = value
                End Set
            End Property
            ''' <summary>
            ''' Worked case with a blank valor: if _CAP3 is Nothing and valor is "  ", the getter
            ''' stores and returns "  ", so this slot reaches the report as spaces. A later read
            ''' with valor = "-" replaces them with "-", because the field still tests blank.
            ''' </summary>
            Public Property CAP3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP3) Then
                        _CAP3 = valor
                    End If
                    Return _CAP3
                End Get
                Set(ByVal value As String)
                    _CAP3 = value
                End Set
            End Property
            ''' <summary>
            ''' A mark of "0" is not blank, so CAP4 returns "0" and the fallback never applies. Only
            ''' a missing or whitespace value takes valor, never a zero value.
            ''' </summary>
            Public Property CAP4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP4) Then
                        _CAP4 = valor
                    End If
                    Return _CAP4
                End Get
                Set(ByVal value As String)
                    _CAP4 = value
                End Set
            End Property
            ''' <summary>
            ''' When both _CAP5 and valor are Nothing, the getter assigns Nothing to the field and
            ''' returns Nothing. The report then receives no value for this column.
            ''' </summary>
            Public Property CAP5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP5) Then
                        _CAP5 = valor
                    End If
                    Return _CAP5
                End Get
                Set(ByVal value As String)
                    _CAP5 = value
                End Set
            End Property
            ''' <summary>
            ''' Object-initializer assignments such as New Nota With {.CAP6 = "8"} run after
            ''' construction and go straight to the setter. They are therefore in place before any
            ''' read can copy valor in.
            ''' </summary>
            Public Property CAP6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP6) Then
                        _CAP6 = valor
                    End If
                    Return _CAP6
                End Get
                Set(ByVal value As String)
                    _CAP6 = value
                End Set
            End Property
            ''' <summary>
            ''' valor can be set before or after the marks, as long as both happen before the first
            ''' read. For example, CAP7 = Nothing, then valor = "-", then a read of CAP7 gives "-".
            ''' </summary>
            Public Property CAP7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP7) Then
                        _CAP7 = valor
                    End If
                    Return _CAP7
                End Get
                Set(ByVal value As String)
                    _CAP7 = value
                End Set
            End Property
            ''' <summary>
            ''' Reading CAP8 twice in a row returns the same text both times while valor is
            ''' unchanged. The second read finds the text left by the first, whether that was a
            ''' stored mark or a copy of valor.
            ''' </summary>
            Public Property CAP8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP8) Then
                        _CAP8 = valor
                    End If
                    Return _CAP8
                End Get
                Set(ByVal value As String)
                    _CAP8 = value
                End Set
            End Property
            ''' <summary>
            ''' Setting CAP9 = "  " after a mark was stored makes the field test blank. The next
            ''' read therefore returns valor instead of the earlier mark.
            ''' </summary>
            Public Property CAP9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP9) Then
                        _CAP9 = valor
                    End If
                    Return _CAP9
                End Get
                Set(ByVal value As String)
                    _CAP9 = value
                End Set
            End Property
            ''' <summary>
            ''' The getter does not trim or reformat before returning, so "9,5" and "9.5" reach the
            ''' report as different strings. Any decimal format has to be settled before the value
            ''' is assigned.
            ''' </summary>
            Public Property CAP10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP10) Then
                        _CAP10 = valor
                    End If
                    Return _CAP10
                End Get
                Set(ByVal value As String)
                    _CAP10 = value
                End Set
            End Property
            ''' <summary>
            ''' If valor is changed after CAP11 was already read blank, the row keeps the old
            ''' fallback. To pick up the new text, assign Nothing to CAP11 and read it again.
            ''' </summary>
            Public Property CAP11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP11) Then
                        _CAP11 = valor
                    End If
                    Return _CAP11
                End Get
                Set(ByVal value As String)
                    _CAP11 = value
                End Set
            End Property
            ''' <summary>
            ''' Assigning CAP12 the text valor currently holds has the same end state as leaving it
            ''' blank and reading it once. Either way that text sits in _CPE12's counterpart _CAP12
            ''' and is no longer refreshed from valor.
            ''' </summary>
            Public Property CAP12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP12) Then
                        _CAP12 = valor
                    End If
                    Return _CAP12
                End Get
                Set(ByVal value As String)
                    _CAP12 = value
                End Set
            End Property
            ''' <summary>
            ''' Neither this getter nor this setter throws on unusual input. Any string, including
            ''' Nothing, is accepted and returned, so unexpected text reaches the report as text.
            ''' </summary>
            Public Property CAP13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP13) Then
                        _CAP13 = valor
                    End If
                    Return _CAP13
                End Get
                Set(ByVal value As String)
                    _CAP13 = value
                End Set
            End Property
            ''' <summary>
            ''' A Nota copied property by property carries the fallback into the copy. Reading a
            ''' blank CAP14 on the source writes valor there, and the copy receives that text as a
            ''' set, non-blank mark.
            ''' </summary>
            Public Property CAP14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP14) Then
                        _CAP14 = valor
                    End If
                    Return _CAP14
                End Get
                Set(ByVal value As String)
                    _CAP14 = value
                End Set
            End Property
            ''' <summary>
            ''' After the first read, a blank CAP15 and a CAP15 explicitly set to valor's text hold
            ''' the same string. Code comparing rows by CAP15 cannot tell the two cases apart.
            ''' </summary>
            Public Property CAP15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP15) Then
                        _CAP15 = valor
                    End If
                    Return _CAP15
                End Get
                Set(ByVal value As String)
                    _CAP15 = value
                End Set
            End Property
            ''' <summary>
            ''' Because the fallback lives in the getter, the property cannot show whether CAP16 was
            ''' ever set. Only _CAP16, read inside the class before the first property read, still
            ''' shows Nothing.
            ''' </summary>
            Public Property CAP16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP16) Then
                        _CAP16 = valor
                    End If
                    Return _CAP16
                End Get
                Set(ByVal value As String)
                    _CAP16 = value
                End Set
            End Property
            ''' <summary>
            ''' The getter uses this row's own valor, since valor is an instance field. Two Nota
            ''' rows with different valor text can therefore fill a blank CAP17 differently.
            ''' </summary>
            Public Property CAP17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP17) Then
                        _CAP17 = valor
                    End If
                    Return _CAP17
                End Get
                Set(ByVal value As String)
                    _CAP17 = value
                End Set
            End Property
            ''' <summary>
            ''' An empty string assigned to CAP18 and Nothing assigned to CAP18 behave the same on
            ''' read: both take valor.
            ''' </summary>
            Public Property CAP18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP18) Then
                        _CAP18 = valor
                    End If
                    Return _CAP18
                End Get
                Set(ByVal value As String)
                    _CAP18 = value
                End Set
            End Property
            ''' <summary>
            ''' The fallback is applied only inside a getter call. A blank CAP19 that is never read
            ''' stays blank in the row.
            ''' </summary>
            Public Property CAP19 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP19) Then
                        _CAP19 = valor
                    End If
                    Return _CAP19
                End Get
                Set(ByVal value As String)
                    _CAP19 = value
                End Set
            End Property
            ''' <summary>
            ''' CAP20 is the last CAP slot declared here. Slots 1 to 20 are each guarded the same
            ''' way, and this class has no property to hold a CAP mark beyond slot 20.
            ''' </summary>
            Public Property CAP20 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP20) Then
                        _CAP20 = valor
                    End If
                    Return _CAP20
                End Get
                Set(ByVal value As String)
                    _CAP20 = value
                End Set
            End Property

            ''' <summary>
            ''' The CPE marks follow the CAP rule exactly. A blank slot takes valor at its
            ''' first blank read and keeps that value until a setter replaces it. Slots 1 to 20 are
            ''' independent, so a blank CPE5 does not affect CPE6.
            ''' </summary>
            Public Property CPE1 As String
                Get
                    ' A stored CPE1 mark such as "A" skips this test entirely and is returned
                    ' unchanged. The row's valor is involved only when _CPE1 is blank.
                    If StringExt.NullOrWhiteSpace(_CPE1) Then
                        _CPE1 = valor
                    End If
                    Return _CPE1
                End Get
                Set(ByVal value As String)
                    _CPE1 = value
                End Set
            End Property
            ''' <summary>
            ''' Worked case: _CPE2 = Nothing and valor = "*", so the first read stores "*".
            ''' Assigning CPE2 = "5" then makes every later read return "5", and valor no longer
            ''' matters for this slot.
            ''' </summary>
            Public Property CPE2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE2) Then
                        _CPE2 = valor
                    End If
                    Return _CPE2
                End Get
                Set(ByVal value As String)
                    _CPE2 = value
                End Set
            End Property
            Public Property CPE3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE3) Then
                        _CPE3 = valor
                    End If
                    Return _CPE3
                End Get
                Set(ByVal value As String)
                    _CPE3 = value
                End Set
            End Property
            ''' <summary>
            ''' The CPE4 setter stores Nothing as readily as text. After CPE4 = Nothing the slot is
            ''' blank, so the next read refills it from valor.
            ''' </summary>
            Public Property CPE4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE4) Then
                        _CPE4 = valor
                    End If
                    Return _CPE4
                End Get
                Set(ByVal value As String)
                    _CPE4 = value
                End Set
            End Property
            Public Property CPE5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE5) Then
                        _CPE5 = valor
                    End If
                    Return _CPE5
                End Get
                Set(ByVal value As String)
                    _CPE5 = value
                End Set
            End Property
            ''' <summary>
            ''' Set valor to "-" and read CPE6, CPE7 and CPE8, and all three hold "-". Changing
            ''' valor to "0" afterwards leaves those three at "-", while a CPE9 not yet read would
            ''' still pick up "0".
            ''' </summary>
            Public Property CPE6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE6) Then
                        _CPE6 = valor
                    End If
                    Return _CPE6
                End Get
                Set(ByVal value As String)
                    _CPE6 = value
                End Set
            End Property
            Public Property CPE7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE7) Then
                        _CPE7 = valor
                    End If
                    Return _CPE7
                End Get
                Set(ByVal value As String)
                    _CPE7 = value
                End Set
            End Property
            ''' <summary>
            ''' A read from a report pass and a read from application code go through the same
            ''' field. Whichever one reads a blank CPE8 first decides the text the other sees,
            ''' unless valor was itself blank.
            ''' </summary>
            Public Property CPE8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE8) Then
                        _CPE8 = valor
                    End If
                    Return _CPE8
                End Get
                Set(ByVal value As String)
                    _CPE8 = value
                End Set
            End Property
            Public Property CPE9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE9) Then
                        _CPE9 = valor
                    End If
                    Return _CPE9
                End Get
                Set(ByVal value As String)
                    _CPE9 = value
                End Set
            End Property
            ''' <summary>
            ''' The setter keeps no history. Assigning "6" and then "7" leaves only "7", and
            ''' assigning a blank afterwards discards "7", so the next read shows valor.
            ''' </summary>
            Public Property CPE10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE10) Then
                        _CPE10 = valor
                    End If
                    Return _CPE10
                End Get
                Set(ByVal value As String)
                    _CPE10 = value
                End Set
            End Property
            Public Property CPE11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE11) Then
                        _CPE11 = valor
                    End If
                    Return _CPE11
                End Get
                Set(ByVal value As String)
                    _CPE11 = value
                End Set
            End Property
            ''' <summary>
            ''' Assigning CPE12 the text valor holds gives the same end state as leaving it blank
            ''' and reading it once. Both end with that text stored in _CPE12.
            ''' </summary>
            Public Property CPE12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE12) Then
                        _CPE12 = valor
                    End If
                    Return _CPE12
                End Get
                Set(ByVal value As String)
                    _CPE12 = value
                End Set
            End Property
            Public Property CPE13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE13) Then
                        _CPE13 = valor
                    End If
                    Return _CPE13
                End Get
                Set(ByVal value As String)
                    _CPE13 = value
                End Set
            End Property
            ''' <summary>
            ''' Any read of CPE14 fills the slot when it is blank, even a read whose result is
            ''' discarded.
            ''' </summary>
            Public Property CPE14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE14) Then
                        _CPE14 = valor
                    End If
                    Return _CPE14
                End Get
                Set(ByVal value As String)
                    _CPE14 = value
                End Set
            End Property
            Public Property CPE15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE15) Then
                        _CPE15 = valor
                    End If
                    Return _CPE15
                End Get
                Set(ByVal value As String)
                    _CPE15 = value
                End Set
            End Property
            ''' <summary>
            ''' With valor = Nothing and _CPE16 = Nothing, a read returns Nothing. If valor is later
            ''' set to "-", the next read returns "-", because a stored Nothing still tests blank.
            ''' </summary>
            Public Property CPE16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE16) Then
                        _CPE16 = valor
                    End If
                    Return _CPE16
                End Get
                Set(ByVal value As String)
                    _CPE16 = value
                End Set
            End Property
            Public Property CPE17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE17) Then
                        _CPE17 = valor
                    End If
                    Return _CPE17
                End Get
                Set(ByVal value As String)
                    _CPE17 = value
                End Set
            End Property
            ''' <summary>
            ''' CPE18 and CPE19 are separate slots. A value assigned to one is never copied into the
            ''' other, even when the other is blank.
            ''' </summary>
            Public Property CPE18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE18) Then
                        _CPE18 = valor
                    End If
                    Return _CPE18
                End Get
                Set(ByVal value As String)
                    _CPE18 = value
                End Set
            End Property
            Public Property CPE19 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE19) Then
                        _CPE19 = valor
                    End If
                    Return _CPE19
                End Get
                Set(ByVal value As String)
                    _CPE19 = value
                End Set
            End Property
            ''' <summary>
            ''' CPE20 ends the CPE group. This getter returns Nothing only when the field is blank
            ''' and valor is Nothing at the moment of the read.
            ''' </summary>
            Public Property CPE20 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE20) Then
                        _CPE20 = valor
                    End If
                    Return _CPE20
                End Get
                Set(ByVal value As String)
                    _CPE20 = value
                End Set
            End Property

            ''' <summary>
            ''' The CF marks use the same write-back fallback and the same valor source as CAP
            ''' and CPE. Within one row, every blank mark in every group shows the text valor
            ''' held when that slot was first read.
            ''' </summary>
            Public Property CF1 As String
                Get
                    ' In CF1, the blank test and the write run on every read for as long as the
                    ' field stays blank. A row whose valor is itself blank therefore copies valor
                    ' again on each read.
                    If StringExt.NullOrWhiteSpace(_CF1) Then
                        _CF1 = valor
                    End If
                    Return _CF1
                End Get
                Set(ByVal value As String)
                    _CF1 = value
                End Set
            End Property
            ''' <summary>
            ''' Example: with CF2 assigned "10" and valor = "-", the report gets "10". With CF2
            ''' never assigned and valor = "-", it gets "-", and _CF2 now holds "-".
            ''' </summary>
            Public Property CF2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF2) Then
                        _CF2 = valor
                    End If
                    Return _CF2
                End Get
                Set(ByVal value As String)
                    _CF2 = value
                End Set
            End Property
            Public Property CF3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF3) Then
                        _CF3 = valor
                    End If
                    Return _CF3
                End Get
                Set(ByVal value As String)
                    _CF3 = value
                End Set
            End Property
            ''' <summary>
            ''' CF4 is a String, so a number has to be turned into text before it is assigned.
            ''' Converting it at that point fixes the text, including its decimal separator, and the
            ''' report shows exactly that text.
            ''' </summary>
            Public Property CF4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF4) Then
                        _CF4 = valor
                    End If
                    Return _CF4
                End Get
                Set(ByVal value As String)
                    _CF4 = value
                End Set
            End Property
            Public Property CF5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF5) Then
                        _CF5 = valor
                    End If
                    Return _CF5
                End Get
                Set(ByVal value As String)
                    _CF5 = value
                End Set
            End Property
            ''' <summary>
            ''' Reading CF6 across a list of rows fills each row's blank CF6 from that row's own
            ''' valor. No value is shared across rows.
            ''' </summary>
            Public Property CF6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF6) Then
                        _CF6 = valor
                    End If
                    Return _CF6
                End Get
                Set(ByVal value As String)
                    _CF6 = value
                End Set
            End Property
            Public Property CF7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF7) Then
                        _CF7 = valor
                    End If
                    Return _CF7
                End Get
                Set(ByVal value As String)
                    _CF7 = value
                End Set
            End Property
            ''' <summary>
            ''' After the first read, and provided valor was non-blank, _CF8 holds the copied text.
            ''' Code inside the class that reads the field directly then agrees with the property.
            ''' </summary>
            Public Property CF8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF8) Then
                        _CF8 = valor
                    End If
                    Return _CF8
                End Get
                Set(ByVal value As String)
                    _CF8 = value
                End Set
            End Property
            Public Property CF9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF9) Then
                        _CF9 = valor
                    End If
                    Return _CF9
                End Get
                Set(ByVal value As String)
                    _CF9 = value
                End Set
            End Property
            ''' <summary>
            ''' Setting CF10 to valor's current text stores it as a mark. Later changes to valor
            ''' then do not reach CF10, the same as after a blank read.
            ''' </summary>
            Public Property CF10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF10) Then
                        _CF10 = valor
                    End If
                    Return _CF10
                End Get
                Set(ByVal value As String)
                    _CF10 = value
                End Set
            End Property
            Public Property CF11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF11) Then
                        _CF11 = valor
                    End If
                    Return _CF11
                End Get
                Set(ByVal value As String)
                    _CF11 = value
                End Set
            End Property
            ''' <summary>
            ''' An assigned mark of "-" is treated like any other non-blank mark. The getter cannot
            ''' tell it apart from a fallback already copied from valor.
            ''' </summary>
            Public Property CF12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF12) Then
                        _CF12 = valor
                    End If
                    Return _CF12
                End Get
                Set(ByVal value As String)
                    _CF12 = value
                End Set
            End Property
            Public Property CF13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF13) Then
                        _CF13 = valor
                    End If
                    Return _CF13
                End Get
                Set(ByVal value As String)
                    _CF13 = value
                End Set
            End Property
            ''' <summary>
            ''' CF14 reads only _CF14 and valor. Assigning any other CF slot, or any slot in another
            ''' group, leaves its result unchanged.
            ''' </summary>
            Public Property CF14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF14) Then
                        _CF14 = valor
                    End If
                    Return _CF14
                End Get
                Set(ByVal value As String)
                    _CF14 = value
                End Set
            End Property
            Public Property CF15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF15) Then
                        _CF15 = valor
                    End If
                    Return _CF15
                End Get
                Set(ByVal value As String)
                    _CF15 = value
                End Set
            End Property
            ''' <summary>
            ''' The getter does not depend on the neighbouring CF slots. CF16 can be set while CF15
            ''' and CF17 stay blank, and each blank slot fills on its own first read.
            ''' </summary>
            Public Property CF16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF16) Then
                        _CF16 = valor
                    End If
                    Return _CF16
                End Get
                Set(ByVal value As String)
                    _CF16 = value
                End Set
            End Property
            Public Property CF17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF17) Then
                        _CF17 = valor
                    End If
                    Return _CF17
                End Get
                Set(ByVal value As String)
                    _CF17 = value
                End Set
            End Property
            ''' <summary>
            ''' The only inputs to CF18's result are _CF18 and valor. ComSombreado and the header
            ''' texts inherited from Disciplina play no part.
            ''' </summary>
            Public Property CF18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF18) Then
                        _CF18 = valor
                    End If
                    Return _CF18
                End Get
                Set(ByVal value As String)
                    _CF18 = value
                End Set
            End Property
            Public Property CF19 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF19) Then
                        _CF19 = valor
                    End If
                    Return _CF19
                End Get
                Set(ByVal value As String)
                    _CF19 = value
                End Set
            End Property
            ''' <summary>
            ''' Reading CF20 through reflection, by property name, runs this same getter. It fills a
            ''' blank field exactly as a direct call would.
            ''' </summary>
            Public Property CF20 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF20) Then
                        _CF20 = valor
                    End If
                    Return _CF20
                End Get
                Set(ByVal value As String)
                    _CF20 = value
                End Set
            End Property

            ''' <summary>
            ''' The CR marks repeat the same rule. The fallback is copied per slot at its first
            ''' blank read, so two blank slots in one row can show different text if valor
            ''' changed between those reads.
            ''' </summary>
            Public Property CR1 As String
                Get
                    ' For CR1, the test looks at the field, never at valor. valor is read only
                    ' after the field is found blank, so a blank valor does not stop the
                    ' assignment from running.
                    If StringExt.NullOrWhiteSpace(_CR1) Then
                        _CR1 = valor
                    End If
                    Return _CR1
                End Get
                Set(ByVal value As String)
                    _CR1 = value
                End Set
            End Property
            ''' <summary>
            ''' Per-slot timing: if valor is "-" when CR2 is read and "0" when CR3 is read, CR2
            ''' keeps "-" and CR3 keeps "0".
            ''' </summary>
            Public Property CR2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR2) Then
                        _CR2 = valor
                    End If
                    Return _CR2
                End Get
                Set(ByVal value As String)
                    _CR2 = value
                End Set
            End Property
            Public Property CR3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR3) Then
                        _CR3 = valor
                    End If
                    Return _CR3
                End Get
                Set(ByVal value As String)
                    _CR3 = value
                End Set
            End Property
            Public Property CR4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR4) Then
                        _CR4 = valor
                    End If
                    Return _CR4
                End Get
                Set(ByVal value As String)
                    _CR4 = value
                End Set
            End Property
            ''' <summary>
            ''' An object initializer that sets both, such as With {.CR5 = Nothing, .valor = "-"},
            ''' leaves CR5 blank until it is read. Its first read then returns "-".
            ''' </summary>
            Public Property CR5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR5) Then
                        _CR5 = valor
                    End If
                    Return _CR5
                End Get
                Set(ByVal value As String)
                    _CR5 = value
                End Set
            End Property
            Public Property CR6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR6) Then
                        _CR6 = valor
                    End If
                    Return _CR6
                End Get
                Set(ByVal value As String)
                    _CR6 = value
                End Set
            End Property
            Public Property CR7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR7) Then
                        _CR7 = valor
                    End If
                    Return _CR7
                End Get
                Set(ByVal value As String)
                    _CR7 = value
                End Set
            End Property
            ''' <summary>
            ''' A non-blank CR8 is returned without consulting valor at all. valor can even be
            ''' Nothing on a row whose marks are all set.
            ''' </summary>
            Public Property CR8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR8) Then
                        _CR8 = valor
                    End If
                    Return _CR8
                End Get
                Set(ByVal value As String)
                    _CR8 = value
                End Set
            End Property
            Public Property CR9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR9) Then
                        _CR9 = valor
                    End If
                    Return _CR9
                End Get
                Set(ByVal value As String)
                    _CR9 = value
                End Set
            End Property
            ''' <summary>
            ''' Worked case: CR10 = "  " and then valor = "". A read copies "" into the field and
            ''' returns "", so the slot stays blank and refills on the next read.
            ''' </summary>
            Public Property CR10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR10) Then
                        _CR10 = valor
                    End If
                    Return _CR10
                End Get
                Set(ByVal value As String)
                    _CR10 = value
                End Set
            End Property
            Public Property CR11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR11) Then
                        _CR11 = valor
                    End If
                    Return _CR11
                End Get
                Set(ByVal value As String)
                    _CR11 = value
                End Set
            End Property
            Public Property CR12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR12) Then
                        _CR12 = valor
                    End If
                    Return _CR12
                End Get
                Set(ByVal value As String)
                    _CR12 = value
                End Set
            End Property
            Public Property CR13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR13) Then
                        _CR13 = valor
                    End If
                    Return _CR13
                End Get
                Set(ByVal value As String)
                    _CR13 = value
                End Set
            End Property
            ''' <summary>
            ''' Text such as "N/A" assigned to CR14 is stored as given. Only blank text is replaced
            ''' by valor, and no other value is mapped to anything.
            ''' </summary>
            Public Property CR14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR14) Then
                        _CR14 = valor
                    End If
                    Return _CR14
                End Get
                Set(ByVal value As String)
                    _CR14 = value
                End Set
            End Property
            Public Property CR15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR15) Then
                        _CR15 = valor
                    End If
                    Return _CR15
                End Get
                Set(ByVal value As String)
                    _CR15 = value
                End Set
            End Property
            ''' <summary>
            ''' Two reads of CR16 with valor unchanged return equal text. A report that reads it
            ''' once for display and once for a condition sees the same value both times.
            ''' </summary>
            Public Property CR16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR16) Then
                        _CR16 = valor
                    End If
                    Return _CR16
                End Get
                Set(ByVal value As String)
                    _CR16 = value
                End Set
            End Property
            Public Property CR17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR17) Then
                        _CR17 = valor
                    End If
                    Return _CR17
                End Get
                Set(ByVal value As String)
                    _CR17 = value
                End Set
            End Property
            ''' <summary>
            ''' Assigning Nothing to CR18 is one way to make the next read pick up a newer valor.
            ''' Assigning the new valor text directly reaches the same end state.
            ''' </summary>
            Public Property CR18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR18) Then
                        _CR18 = valor
                    End If
                    Return _CR18
                End Get
                Set(ByVal value As String)
                    _CR18 = value
                End Set
            End Property
            Public Property CR19 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR19) Then
                        _CR19 = valor
                    End If
                    Return _CR19
                End Get
                Set(ByVal value As String)
                    _CR19 = value
                End Set
            End Property
            ''' <summary>
            ''' CR20 closes the CR group. The property is a String, so any numeric comparison of it
            ''' has to convert the text first.
            ''' </summary>
            Public Property CR20 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CR20) Then
                        _CR20 = valor
                    End If
                    Return _CR20
                End Get
                Set(ByVal value As String)
                    _CR20 = value
                End Set
            End Property

            ''' <summary>
            ''' The FT marks follow the same pattern: blank means null, empty or whitespace-only.
            ''' The stored fallback persists until a setter is called, and a blank assignment makes
            ''' the next read fetch valor again.
            ''' </summary>
            Public Property FT1 As String
                Get
                    ' In FT1, as in each mark getter, the field is tested before valor is read,
                    ' and the write sits only inside the If. A set mark is therefore never touched
                    ' by a read.
                    If StringExt.NullOrWhiteSpace(_FT1) Then
                        _FT1 = valor
                    End If
                    Return _FT1
                End Get
                Set(ByVal value As String)
                    _FT1 = value
                End Set
            End Property
            Public Property FT2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT2) Then
                        _FT2 = valor
                    End If
                    Return _FT2
                End Get
                Set(ByVal value As String)
                    _FT2 = value
                End Set
            End Property
            ''' <summary>
            ''' Worked case: _FT3 = "" and valor = "F", so the read stores and returns "F". After
            ''' FT3 = "2", the read returns "2".
            ''' </summary>
            Public Property FT3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT3) Then
                        _FT3 = valor
                    End If
                    Return _FT3
                End Get
                Set(ByVal value As String)
                    _FT3 = value
                End Set
            End Property
            Public Property FT4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT4) Then
                        _FT4 = valor
                    End If
                    Return _FT4
                End Get
                Set(ByVal value As String)
                    _FT4 = value
                End Set
            End Property
            ''' <summary>
            ''' Any read of FT5 fills it from valor while the slot is blank, even a read whose
            ''' result is discarded.
            ''' </summary>
            Public Property FT5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT5) Then
                        _FT5 = valor
                    End If
                    Return _FT5
                End Get
                Set(ByVal value As String)
                    _FT5 = value
                End Set
            End Property
            Public Property FT6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT6) Then
                        _FT6 = valor
                    End If
                    Return _FT6
                End Get
                Set(ByVal value As String)
                    _FT6 = value
                End Set
            End Property
            ''' <summary>
            ''' Reads of FT7 are independent of the order in which other slots are read. Only the
            ''' value of valor at FT7's own first blank read matters.
            ''' </summary>
            Public Property FT7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT7) Then
                        _FT7 = valor
                    End If
                    Return _FT7
                End Get
                Set(ByVal value As String)
                    _FT7 = value
                End Set
            End Property
            Public Property FT8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT8) Then
                        _FT8 = valor
                    End If
                    Return _FT8
                End Get
                Set(ByVal value As String)
                    _FT8 = value
                End Set
            End Property
            ''' <summary>
            ''' FT9 and CAP9 are unrelated slots despite the shared number. Setting one never fills
            ''' the other.
            ''' </summary>
            Public Property FT9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT9) Then
                        _FT9 = valor
                    End If
                    Return _FT9
                End Get
                Set(ByVal value As String)
                    _FT9 = value
                End Set
            End Property
            Public Property FT10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT10) Then
                        _FT10 = valor
                    End If
                    Return _FT10
                End Get
                Set(ByVal value As String)
                    _FT10 = value
                End Set
            End Property
            ''' <summary>
            ''' The getter does not look at ComSombreado, so whether a row is shaded has no effect
            ''' on the text FT11 returns.
            ''' </summary>
            Public Property FT11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT11) Then
                        _FT11 = valor
                    End If
                    Return _FT11
                End Get
                Set(ByVal value As String)
                    _FT11 = value
                End Set
            End Property
            Public Property FT12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT12) Then
                        _FT12 = valor
                    End If
                    Return _FT12
                End Get
                Set(ByVal value As String)
                    _FT12 = value
                End Set
            End Property
            ''' <summary>
            ''' A row with only valor set returns valor from every mark that is read, FT13 included.
            ''' Each such read leaves that text in its slot.
            ''' </summary>
            Public Property FT13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT13) Then
                        _FT13 = valor
                    End If
                    Return _FT13
                End Get
                Set(ByVal value As String)
                    _FT13 = value
                End Set
            End Property
            Public Property FT14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT14) Then
                        _FT14 = valor
                    End If
                    Return _FT14
                End Get
                Set(ByVal value As String)
                    _FT14 = value
                End Set
            End Property
            ''' <summary>
            ''' Setting FT15 repeatedly keeps only the last value. If the last value is blank, the
            ''' fallback comes back on the next read.
            ''' </summary>
            Public Property FT15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT15) Then
                        _FT15 = valor
                    End If
                    Return _FT15
                End Get
                Set(ByVal value As String)
                    _FT15 = value
                End Set
            End Property
            Public Property FT16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT16) Then
                        _FT16 = valor
                    End If
                    Return _FT16
                End Get
                Set(ByVal value As String)
                    _FT16 = value
                End Set
            End Property
            ''' <summary>
            ''' FT17 = " " and FT17 = Nothing lead to the same next read: both are blank, so valor
            ''' is copied in.
            ''' </summary>
            Public Property FT17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT17) Then
                        _FT17 = valor
                    End If
                    Return _FT17
                End Get
                Set(ByVal value As String)
                    _FT17 = value
                End Set
            End Property
            Public Property FT18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT18) Then
                        _FT18 = valor
                    End If
                    Return _FT18
                End Get
                Set(ByVal value As String)
                    _FT18 = value
                End Set
            End Property
            Public Property FT19 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT19) Then
                        _FT19 = valor
                    End If
                    Return _FT19
                End Get
                Set(ByVal value As String)
                    _FT19 = value
                End Set
            End Property
            ''' <summary>
            ''' FT20 is the last FT slot declared here, and reads of it follow the same steps as
            ''' FT1.
            ''' </summary>
            Public Property FT20 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FT20) Then
                        _FT20 = valor
                    End If
                    Return _FT20
                End Get
                Set(ByVal value As String)
                    _FT20 = value
                End Set
            End Property

            ''' <summary>
            ''' The FI marks use the same fallback. As with every group, the first read of a blank
            ''' slot changes the field, and a non-blank value is returned exactly as stored.
            ''' </summary>
            Public Property FI1 As String
                Get
                    ' FI1 opens the shortest group, yet its getter is identical in shape to every
                    ' other one. A blank field takes valor, and a set field comes back unchanged.
                    If StringExt.NullOrWhiteSpace(_FI1) Then
                        _FI1 = valor
                    End If
                    Return _FI1
                End Get
                Set(ByVal value As String)
                    _FI1 = value
                End Set
            End Property
            ''' <summary>
            ''' Worked case: valor = "-" with FI2 set to "3" and FI3 left blank. Reading both gives
            ''' "3" and "-", and afterwards _FI3 holds "-".
            ''' </summary>
            Public Property FI2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI2) Then
                        _FI2 = valor
                    End If
                    Return _FI2
                End Get
                Set(ByVal value As String)
                    _FI2 = value
                End Set
            End Property
            ''' <summary>
            ''' FI3 shares no state with FI2 or FI4. Its first blank read copies valor only into
            ''' _FI3.
            ''' </summary>
            Public Property FI3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI3) Then
                        _FI3 = valor
                    End If
                    Return _FI3
                End Get
                Set(ByVal value As String)
                    _FI3 = value
                End Set
            End Property
            ''' <summary>
            ''' FI4 is the last mark declared in the class. A maintainer adding a further slot would
            ''' copy this getter and setter pair together with a matching private field.
            ''' </summary>
            Public Property FI4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI4) Then
                        _FI4 = valor
                    End If
                    Return _FI4
                End Get
                Set(ByVal value As String)
                    _FI4 = value
                End Set
            End Property

        End Class
    End Class

End Class
End Namespace
