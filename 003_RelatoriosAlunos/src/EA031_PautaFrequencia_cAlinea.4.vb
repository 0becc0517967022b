Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports System.Drawing
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

#Region " Nested Classes "

    Partial Public Class Formula

        Partial Public Class Nota
            Inherits EA031_PautaFrequencia_cAlinea.Formula.Disciplina

#Region " Por Disciplina "

            ''' <summary>
            ''' The CF values use the same lazy default as the rest of Nota. Blank input is never
            ''' kept, only replaced by valor on the first read.
            ''' </summary>
            Public Property CF2() As String
                Get
                    ' Reading the property has a side effect: if the field is blank, the getter
                    ' copies the current valor into the field before
                    ' returning it. The first blank read fixes the value. If valor changes later,
                    ' this row still returns the value copied at that first read. The same holds
                    ' for every FJ, CF and AL property below.
                    If Me._CF2.NullOrWhiteSpace Then Me._CF2 = valor
                    ' The getter returns whatever the field holds after the check. So if valor is
                    ' itself blank at the first read, the field gets that blank value and the next
                    ' read copies valor again. For example, if valor is Nothing on the first read
                    ' and "A" on the second, the first read returns Nothing and the second returns
                    ' "A". The value only stops following valor once a non-blank copy is stored.
                    Return Me._CF2
                End Get
                Set(ByVal value As String)
                    ' The setter stores the value unchecked, so Nothing, an empty string or spaces
                    ' can be assigned. The next read replaces any of them with the default. For
                    ' example, assigning "  " and then reading returns valor, and "  " is gone
                    ' from the field.
                    Me._CF2 = value
                End Set
            End Property

            ''' <summary>
            ''' The FJ properties follow the same pattern. A blank value reads as valor and stays as
            ''' valor in the field afterwards.
            ''' </summary>
            Public Property FJ3() As String
                Get
                    ' FJ3 copies valor as it stands at the moment of its first blank read.
                    ' Whatever sets valor therefore has to run before anything reads FJ3, or the
                    ' row keeps the earlier value. If valor is "X" when FJ3 is first read and
                    ' later becomes "Y", FJ3 keeps returning "X" until it is assigned again.
                    If Me._FJ3.NullOrWhiteSpace Then Me._FJ3 = valor
                    Return Me._FJ3
                End Get
                Set(ByVal value As String)
                    ' Assigning after a read overwrites the copy taken from valor. After FJ3 is
                    ' set to "2", every later read returns "2", because "2" is not blank and the
                    ' getter leaves it alone. Assigning Nothing instead hands the column back to
                    ' valor on the next read.
                    Me._FJ3 = value
                End Set
            End Property

            ''' <summary>
            ''' CF3 has its own backing field, separate from FJ3. Filling one column from valor
            ''' leaves the other untouched until it is read. A row where only FJ3 was read still
            ''' holds a blank CF3 field, and that field takes valor whenever CF3 is first read.
            ''' </summary>
            Public Property CF3() As String
                Get
                    ' The check and the write are two separate steps with no lock. Two threads
                    ' reading CF3 at the same time can both write the field, and they write the
                    ' same text only while valor does not change between them.
                    If Me._CF3.NullOrWhiteSpace Then Me._CF3 = valor
                    Return Me._CF3
                End Get
                Set(ByVal value As String)
                    ' A blank assigned here is never returned by the getter. The only way to read
                    ' a blank CF3 is for valor itself to be blank at the moment of the read.
                    Me._CF3 = value
                End Set
            End Property

            Public Property FJ4() As String
                Get
                    ' Because the getter changes the field, a read made only to inspect the row
                    ' also fixes the value. After such a read, later changes to valor no longer
                    ' reach FJ4.
                    If Me._FJ4.NullOrWhiteSpace Then Me._FJ4 = valor
                    Return Me._FJ4
                End Get
                Set(ByVal value As String)
                    ' The setter does not look at valor or at any other column. Assigning FJ4
                    ' affects nothing but this one field, and the next read returns the assigned
                    ' text unless it is blank.
                    Me._FJ4 = value
                End Set
            End Property

            Public Property CF4() As String
                Get
                    ' The fill-in copies the string that valor refers to. .NET strings are
                    ' immutable, so assigning a new string to valor later cannot alter the text
                    ' CF4 already holds.
                    If Me._CF4.NullOrWhiteSpace Then Me._CF4 = valor
                    Return Me._CF4
                End Get
                Set(ByVal value As String)
                    ' Assigning CF4 before it is ever read means valor is never consulted for this
                    ' column, as long as the assigned text is not blank.
                    Me._CF4 = value
                End Set
            End Property

            Public Property FJ5() As String
                Get
                    ' FJ5 and CF5 share the number 5, but neither getter reads the other. A value
                    ' assigned to FJ5 does not fill CF5, and a blank CF5 still falls back to
                    ' valor.
                    If Me._FJ5.NullOrWhiteSpace Then Me._FJ5 = valor
                    Return Me._FJ5
                End Get
                Set(ByVal value As String)
                    Me._FJ5 = value
                End Set
            End Property

            Public Property CF5() As String
                Get
                    ' The default is valor rather than a fixed text, so two rows with a blank CF5
                    ' can read differently. If one row's valor is "-" and another's is "F", the
                    ' first row's CF5 reads "-" and the second row's reads "F".
                    If Me._CF5.NullOrWhiteSpace Then Me._CF5 = valor
                    Return Me._CF5
                End Get
                Set(ByVal value As String)
                    Me._CF5 = value
                End Set
            End Property

            Public Property FJ6() As String
                Get
                    ' The getter never fails on a blank field. A blank field becomes valor, and
                    ' when valor is Nothing the result is Nothing, which a caller must handle
                    ' before calling string members such as Length on it.
                    If Me._FJ6.NullOrWhiteSpace Then Me._FJ6 = valor
                    Return Me._FJ6
                End Get
                Set(ByVal value As String)
                    ' There is no change notification here. Anything that has already read FJ6
                    ' keeps its old text after this setter runs.
                    Me._FJ6 = value
                End Set
            End Property

            Public Property CF6() As String
                Get
                    ' Copying a row by reading its properties into another instance also fills
                    ' every blank column of the source from valor. The copy then holds that text
                    ' in its own fields and no longer depends on any valor.
                    If Me._CF6.NullOrWhiteSpace Then Me._CF6 = valor
                    Return Me._CF6
                End Get
                Set(ByVal value As String)
                    Me._CF6 = value
                End Set
            End Property

            Public Property FJ7() As String
                Get
                    ' Here is a sequence traced through this getter and the setter below, with
                    ' valor at "P". Assign "" and read: the result is "P". Assign "3" and read:
                    ' the result is "3". Assign " " after valor has become "Q" and read: the
                    ' result is "Q".
                    If Me._FJ7.NullOrWhiteSpace Then Me._FJ7 = valor
                    Return Me._FJ7
                End Get
                Set(ByVal value As String)
                    Me._FJ7 = value
                End Set
            End Property

            Public Property CF7() As String
                Get
                    ' The field, not valor, is the source of truth once it is non-blank. A check
                    ' of valor alone cannot tell what CF7 will return for a row that has already
                    ' been read.
                    If Me._CF7.NullOrWhiteSpace Then Me._CF7 = valor
                    Return Me._CF7
                End Get
                Set(ByVal value As String)
                    Me._CF7 = value
                End Set
            End Property

            Public Property FJ8() As String
                Get
                    ' To make the column follow valor again after a value is cached, assign
                    ' Nothing or blank text. The next read then copies valor afresh.
                    If Me._FJ8.NullOrWhiteSpace Then Me._FJ8 = valor
                    Return Me._FJ8
                End Get
                Set(ByVal value As String)
                    Me._FJ8 = value
                End Set
            End Property

            Public Property CF8() As String
                Get
                    ' CF8 is filled the same way as the columns before it. Any change to this
                    ' two-line pattern should be repeated in every FJ, CF and AL getter, so that
                    ' blank input is handled the same across a row.
                    If Me._CF8.NullOrWhiteSpace Then Me._CF8 = valor
                    Return Me._CF8
                End Get
                Set(ByVal value As String)
                    Me._CF8 = value
                End Set
            End Property

            Public Property FJ9() As String
                Get
                    ' Reading FJ9 once valor is non-blank never leaves the field blank. A second
                    ' read never writes, because the check fails.
                    If Me._FJ9.NullOrWhiteSpace Then Me._FJ9 = valor
                    Return Me._FJ9
                End Get
                Set(ByVal value As String)
                    Me._FJ9 = value
                End Set
            End Property

            Public Property CF9() As String
                Get
                    ' The getter gives no sign of whether its result was assigned or copied from
                    ' valor. A caller that must tell the two apart has to check the field state
                    ' before the first read.
                    If Me._CF9.NullOrWhiteSpace Then Me._CF9 = valor
                    Return Me._CF9
                End Get
                Set(ByVal value As String)
                    Me._CF9 = value
                End Set
            End Property

            Public Property FJ10() As String
                Get
                    ' The FJ10 getter follows the same copy-once rule. An FJ10 that is never read
                    ' keeps its blank field, so the copy happens only for columns that something
                    ' reads.
                    If Me._FJ10.NullOrWhiteSpace Then Me._FJ10 = valor
                    Return Me._FJ10
                End Get
                Set(ByVal value As String)
                    Me._FJ10 = value
                End Set
            End Property

            Public Property CF10() As String
                Get
                    ' CF10 compares the field with itself only, and no range or format is
                    ' enforced. Text such as "abc" assigned from outside is returned as is.
                    If Me._CF10.NullOrWhiteSpace Then Me._CF10 = valor
                    Return Me._CF10
                End Get
                Set(ByVal value As String)
                    Me._CF10 = value
                End Set
            End Property

            Public Property FJ11() As String
                Get
                    ' FJ11 takes part in no calculation here. Whatever computes a total from the
                    ' FJ columns has to convert this text itself, and a column that fell back to
                    ' valor contributes valor's text.
                    If Me._FJ11.NullOrWhiteSpace Then Me._FJ11 = valor
                    Return Me._FJ11
                End Get
                Set(ByVal value As String)
                    Me._FJ11 = value
                End Set
            End Property

            Public Property CF11() As String
                Get
                    ' CF11 uses the same fill. A setter call between two reads is the only thing
                    ' that changes what CF11 returns once a non-blank value is stored.
                    If Me._CF11.NullOrWhiteSpace Then Me._CF11 = valor
                    Return Me._CF11
                End Get
                Set(ByVal value As String)
                    Me._CF11 = value
                End Set
            End Property

            Public Property FJ12() As String
                Get
                    ' FJ12 is the last FJ column. It behaves exactly like FJ3 to FJ11, and nothing
                    ' here loops over the columns, so each one is reached only by its own name.
                    If Me._FJ12.NullOrWhiteSpace Then Me._FJ12 = valor
                    Return Me._FJ12
                End Get
                Set(ByVal value As String)
                    Me._FJ12 = value
                End Set
            End Property

            Public Property CF12() As String
                Get
                    ' A new column added after CF12 needs its own backing field and the same
                    ' two-line getter, or it will return blank where its neighbours return valor.
                    If Me._CF12.NullOrWhiteSpace Then Me._CF12 = valor
                    Return Me._CF12
                End Get
                Set(ByVal value As String)
                    Me._CF12 = value
                End Set
            End Property
#End Region

#Region " Formação Extra-Curricular "
            ''' <summary>
            ''' The AL properties for extra-curricular subjects fill in the same
            ''' valor as the per-subject marks. There is no separate
            ''' default for this block.
            ''' </summary>
            Public Property AL1() As String
                Get
                    ' AL1 fills from valor exactly like the CF and FJ columns. A blank
                    ' extra-curricular cell and a blank subject cell on the same row therefore
                    ' read the same text.
                    If Me._AL1.NullOrWhiteSpace Then Me._AL1 = valor
                    Return Me._AL1
                End Get
                Set(ByVal value As String)
                    Me._AL1 = value
                End Set
            End Property

            Public Property AL2() As String
                Get
                    ' AL2 is independent of the subject columns with the same number. Setting CF2
                    ' or FJ3 has no effect on it.
                    If Me._AL2.NullOrWhiteSpace Then Me._AL2 = valor
                    Return Me._AL2
                End Get
                Set(ByVal value As String)
                    Me._AL2 = value
                End Set
            End Property

            Public Property AL3() As String
                Get
                    ' The AL3 getter writes valor into the field on a blank read. An AL3 column
                    ' that has been read is no longer blank in storage, even though nothing was
                    ' ever assigned to it.
                    If Me._AL3.NullOrWhiteSpace Then Me._AL3 = valor
                    Return Me._AL3
                End Get
                Set(ByVal value As String)
                    Me._AL3 = value
                End Set
            End Property

            Public Property AL4() As String
                Get
                    If Me._AL4.NullOrWhiteSpace Then Me._AL4 = valor
                    Return Me._AL4
                End Get
                Set(ByVal value As String)
                    Me._AL4 = value
                End Set
            End Property

            Public Property AL5() As String
                Get
                    ' If AL5 is read while valor is Nothing, it stays Nothing in the field. The
                    ' next read tries valor again, so a later non-blank valor still reaches this
                    ' column.
                    If Me._AL5.NullOrWhiteSpace Then Me._AL5 = valor
                    Return Me._AL5
                End Get
                Set(ByVal value As String)
                    Me._AL5 = value
                End Set
            End Property

            Public Property AL6() As String
                Get
                    If Me._AL6.NullOrWhiteSpace Then Me._AL6 = valor
                    Return Me._AL6
                End Get
                Set(ByVal value As String)
                    Me._AL6 = value
                End Set
            End Property

            Public Property AL7() As String
                Get
                    ' AL7 behaves the same under repeated reads. The first non-blank copy wins,
                    ' and later reads skip the assignment.
                    If Me._AL7.NullOrWhiteSpace Then Me._AL7 = valor
                    Return Me._AL7
                End Get
                Set(ByVal value As String)
                    Me._AL7 = value
                End Set
            End Property

            Public Property AL8() As String
                Get
                    If Me._AL8.NullOrWhiteSpace Then Me._AL8 = valor
                    Return Me._AL8
                End Get
                Set(ByVal value As String)
                    Me._AL8 = value
                End Set
            End Property

            Public Property AL9() As String
                Get
                    If Me._AL9.NullOrWhiteSpace Then Me._AL9 = valor
                    Return Me._AL9
                End Get
                Set(ByVal value As String)
                    Me._AL9 = value
                End Set
            End Property

            Public Property AL10() As String
                Get
                    ' AL10 has no link to the other AL columns. Each of AL1 to AL12 is filled and
                    ' cached on its own, so they can hold copies of different valor values if
                    ' valor changed between their first reads.
                    If Me._AL10.NullOrWhiteSpace Then Me._AL10 = valor
                    Return Me._AL10
                End Get
                Set(ByVal value As String)
                    Me._AL10 = value
                End Set
            End Property

            Public Property AL11() As String
                Get
                    If Me._AL11.NullOrWhiteSpace Then Me._AL11 = valor
                    Return Me._AL11
                End Get
                Set(ByVal value As String)
                    Me._AL11 = value
                End Set
            End Property

            Public Property AL12() As String
                Get
                    ' AL12 is the last extra-curricular column. The Nota row ends here, and the
                    ' properties after this region have no fill-in at all.
                    If Me._AL12.NullOrWhiteSpace Then Me._AL12 = valor
                    Return Me._AL12
                End Get
                Set(ByVal value As String)
                    Me._AL12 = value
                End Set
            End Property
#End Region

            ''' <summary>
            ''' Averbamentos has no fill-in and stays Nothing unless assigned.
            ''' </summary>
            Public Property Averbamentos As String

            ''' <summary>
            ''' Num_Matricula has no default and no check, so it can be empty or repeated across
            ''' rows.
            ''' </summary>
            Public Property Num_Matricula As String

            ''' <summary>
            ''' Nome is an auto-property. Unlike the mark columns, a blank name stays blank.
            ''' </summary>
            Public Property Nome As String

            ''' <summary>
            ''' Sombreado is False unless set, since Boolean defaults to False. A row is shaded only
            ''' when this is assigned True.
            ''' </summary>
            Public Property Sombreado As Boolean

        End Class

        ''' <summary>
        ''' This is one row of per-subject level counts. Each of Disc1 to Disc12 holds one subject
        ''' column, numbered the same way as the Nota properties. Like Nota, it inherits
        ''' Formula.Disciplina.
        ''' </summary>
        Public Class Nivel
            Inherits EA031_PautaFrequencia_cAlinea.Formula.Disciplina

            ''' <summary>
            ''' These fields start as Nothing on a new Nivel. Every Disc column therefore reads "0"
            ''' until it is assigned, and the first such read replaces Nothing with "0" in the
            ''' field.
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

            ''' <summary>
            ''' The twelve Disc properties share one rule: they are lazy, fill "0" when blank, and
            ''' keep that "0" in the field once read. A change to one accessor should be made to all
            ''' twelve, or the columns will disagree on blank input.
            ''' </summary>
            Public Property Disc1() As String
                Get
                    ' A blank level count reads as the text "0", so the cell shows zero instead of
                    ' staying empty. For example, if Disc4 was never set, it reads "0", and that
                    ' "0" stays in the field afterwards. Values are kept as strings, so
                    ' non-numeric text set from outside is returned unchanged.
                    If Me._Disc1.NullOrWhiteSpace Then Me._Disc1 = "0"
                    ' The return follows the fill, so Disc1 never returns Nothing or blank text.
                    ' The only way to get something other than "0" is to assign non-blank text.
                    Return Me._Disc1
                End Get
                Set(ByVal value As String)
                    ' The setter accepts any text, so a level count can hold something like "n/a".
                    ' Only blank text is turned back into "0" on the next read.
                    Me._Disc1 = value
                End Set
            End Property

            Public Property Disc2() As String
                Get
                    ' Disc2 does not read valor. Unlike the Nota columns, a Nivel row's blank
                    ' cells read "0" no matter what else the row holds.
                    If Me._Disc2.NullOrWhiteSpace Then Me._Disc2 = "0"
                    Return Me._Disc2
                End Get
                Set(ByVal value As String)
                    Me._Disc2 = value
                End Set
            End Property

            Public Property Disc3() As String
                Get
                    If Me._Disc3.NullOrWhiteSpace Then Me._Disc3 = "0"
                    Return Me._Disc3
                End Get
                Set(ByVal value As String)
                    Me._Disc3 = value
                End Set
            End Property

            Public Property Disc4() As String
                Get
                    ' The counts are text, so adding two of them with + joins them: "3" + "4"
                    ' gives "34". Convert each value to a number first; the "0" from a blank cell
                    ' converts to zero.
                    If Me._Disc4.NullOrWhiteSpace Then Me._Disc4 = "0"
                    Return Me._Disc4
                End Get
                Set(ByVal value As String)
                    Me._Disc4 = value
                End Set
            End Property

            Public Property Disc5() As String
                Get
                    If Me._Disc5.NullOrWhiteSpace Then Me._Disc5 = "0"
                    Return Me._Disc5
                End Get
                Set(ByVal value As String)
                    Me._Disc5 = value
                End Set
            End Property

            Public Property Disc6() As String
                Get
                    If Me._Disc6.NullOrWhiteSpace Then Me._Disc6 = "0"
                    Return Me._Disc6
                End Get
                Set(ByVal value As String)
                    Me._Disc6 = value
                End Set
            End Property

            Public Property Disc7() As String
                Get
                    ' "0" is not blank, so once it is written the check fails on every later read.
                    ' The field changes again only through the setter.
                    If Me._Disc7.NullOrWhiteSpace Then Me._Disc7 = "0"
                    Return Me._Disc7
                End Get
                Set(ByVal value As String)
                    Me._Disc7 = value
                End Set
            End Property

            Public Property Disc8() As String
                Get
                    If Me._Disc8.NullOrWhiteSpace Then Me._Disc8 = "0"
                    Return Me._Disc8
                End Get
                Set(ByVal value As String)
                    Me._Disc8 = value
                End Set
            End Property

            Public Property Disc9() As String
                Get
                    If Me._Disc9.NullOrWhiteSpace Then Me._Disc9 = "0"
                    Return Me._Disc9
                End Get
                Set(ByVal value As String)
                    Me._Disc9 = value
                End Set
            End Property

            Public Property Disc10() As String
                Get
                    If Me._Disc10.NullOrWhiteSpace Then Me._Disc10 = "0"
                    Return Me._Disc10
                End Get
                Set(ByVal value As String)
                    Me._Disc10 = value
                End Set
            End Property

            Public Property Disc11() As String
                Get
                    If Me._Disc11.NullOrWhiteSpace Then Me._Disc11 = "0"
                    Return Me._Disc11
                End Get
                Set(ByVal value As String)
                    Me._Disc11 = value
                End Set
            End Property

            Public Property Disc12() As String
                Get
                    ' Disc12 closes the twelve level columns. A thirteenth column would need its
                    ' own field and accessor, since nothing here loops over the columns.
                    If Me._Disc12.NullOrWhiteSpace Then Me._Disc12 = "0"
                    Return Me._Disc12
                End Get
                Set(ByVal value As String)
                    Me._Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' Niveis is an auto-property with no fill-in, so it stays Nothing unless assigned.
            ''' Unlike the Disc columns, it can come out empty.
            ''' </summary>
            Public Property Niveis As String

        End Class

        Partial Public Class Percentagem

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Percentagem does not inherit Formula.Disciplina, so it has none of the members Nota
            ''' and Nivel get from that base. Its four per-subject groups (TN, PN, TP, PP) each span
            ''' subjects 1 to 12, and all use "0" as the blank default.
            ''' </summary>
            Private _TN_Disc1 As String
            ''' <summary>
            ''' Like every field in this class, this one starts as Nothing. A fresh Percentagem
            ''' therefore reads "0" in each TN, PN, TP and PP column.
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
            ''' <summary>
            ''' These four fields take their default from valor, not "0". The CD getters are the
            ''' only ones in this class that read valor.
            ''' </summary>
            Private _CD01 As String
            Private _CD02 As String
            Private _CD03 As String
            Private _CD04 As String

            ''' <summary>
            ''' The TN_Disc values default to "0" when blank. The default is written back to the
            ''' field on the first blank read. For example, setting TN_Disc3 to "" and then reading
            ''' it gives "0", and later reads give "0" too.
            ''' </summary>
            Public Property TN_Disc1() As String
                Get
                    ' Once the row has been read, a stored "0" cannot tell a never-set count from
                    ' one set to "0" on purpose. Both end up as the same text in the field.
                    If Me._TN_Disc1.NullOrWhiteSpace Then Me._TN_Disc1 = "0"
                    Return Me._TN_Disc1
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc1 = value
                End Set
            End Property
            Public Property TN_Disc2() As String
                Get
                    If Me._TN_Disc2.NullOrWhiteSpace Then Me._TN_Disc2 = "0"
                    Return Me._TN_Disc2
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc2 = value
                End Set
            End Property
            Public Property TN_Disc3() As String
                Get
                    If Me._TN_Disc3.NullOrWhiteSpace Then Me._TN_Disc3 = "0"
                    Return Me._TN_Disc3
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc3 = value
                End Set
            End Property
            Public Property TN_Disc4() As String
                Get
                    ' A value such as "12.5" or "12,5" is kept exactly as given. Turning it into a
                    ' number depends on the culture used for parsing, which is left to the reader.
                    If Me._TN_Disc4.NullOrWhiteSpace Then Me._TN_Disc4 = "0"
                    Return Me._TN_Disc4
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc4 = value
                End Set
            End Property
            Public Property TN_Disc5() As String
                Get
                    If Me._TN_Disc5.NullOrWhiteSpace Then Me._TN_Disc5 = "0"
                    Return Me._TN_Disc5
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc5 = value
                End Set
            End Property
            Public Property TN_Disc6() As String
                Get
                    If Me._TN_Disc6.NullOrWhiteSpace Then Me._TN_Disc6 = "0"
                    Return Me._TN_Disc6
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc6 = value
                End Set
            End Property
            Public Property TN_Disc7() As String
                Get
                    If Me._TN_Disc7.NullOrWhiteSpace Then Me._TN_Disc7 = "0"
                    Return Me._TN_Disc7
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc7 = value
                End Set
            End Property
            Public Property TN_Disc8() As String
                Get
                    If Me._TN_Disc8.NullOrWhiteSpace Then Me._TN_Disc8 = "0"
                    Return Me._TN_Disc8
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc8 = value
                End Set
            End Property
            Public Property TN_Disc9() As String
                Get
                    If Me._TN_Disc9.NullOrWhiteSpace Then Me._TN_Disc9 = "0"
                    Return Me._TN_Disc9
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc9 = value
                End Set
            End Property
            Public Property TN_Disc10() As String
                Get
                    If Me._TN_Disc10.NullOrWhiteSpace Then Me._TN_Disc10 = "0"
                    Return Me._TN_Disc10
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc10 = value
                End Set
            End Property
            Public Property TN_Disc11() As String
                Get
                    If Me._TN_Disc11.NullOrWhiteSpace Then Me._TN_Disc11 = "0"
                    Return Me._TN_Disc11
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc11 = value
                End Set
            End Property
            Public Property TN_Disc12() As String
                Get
                    If Me._TN_Disc12.NullOrWhiteSpace Then Me._TN_Disc12 = "0"
                    Return Me._TN_Disc12
                End Get
                Set(ByVal value As String)
                    Me._TN_Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' PN_Disc follows the same rule as TN_Disc: a blank value reads as "0" and is stored
            ''' as "0". Each PN_Disc value is independent of the TN_Disc value with the same number.
            ''' Nothing here keeps the two groups in step.
            ''' </summary>
            Public Property PN_Disc1() As String
                Get
                    ' A blank count reads "0". Code that converts these values and divides PN by
                    ' TN must guard against a "0" divisor: integer division by zero throws, while
                    ' Double division by zero gives Infinity or NaN.
                    If Me._PN_Disc1.NullOrWhiteSpace Then Me._PN_Disc1 = "0"
                    Return Me._PN_Disc1
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc1 = value
                End Set
            End Property
            Public Property PN_Disc2() As String
                Get
                    If Me._PN_Disc2.NullOrWhiteSpace Then Me._PN_Disc2 = "0"
                    Return Me._PN_Disc2
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc2 = value
                End Set
            End Property
            Public Property PN_Disc3() As String
                Get
                    If Me._PN_Disc3.NullOrWhiteSpace Then Me._PN_Disc3 = "0"
                    Return Me._PN_Disc3
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc3 = value
                End Set
            End Property
            Public Property PN_Disc4() As String
                Get
                    If Me._PN_Disc4.NullOrWhiteSpace Then Me._PN_Disc4 = "0"
                    Return Me._PN_Disc4
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc4 = value
                End Set
            End Property
            Public Property PN_Disc5() As String
                Get
                    If Me._PN_Disc5.NullOrWhiteSpace Then Me._PN_Disc5 = "0"
                    Return Me._PN_Disc5
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc5 = value
                End Set
            End Property
            Public Property PN_Disc6() As String
                Get
                    If Me._PN_Disc6.NullOrWhiteSpace Then Me._PN_Disc6 = "0"
                    Return Me._PN_Disc6
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc6 = value
                End Set
            End Property
            Public Property PN_Disc7() As String
                Get
                    If Me._PN_Disc7.NullOrWhiteSpace Then Me._PN_Disc7 = "0"
                    Return Me._PN_Disc7
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc7 = value
                End Set
            End Property
            Public Property PN_Disc8() As String
                Get
                    If Me._PN_Disc8.NullOrWhiteSpace Then Me._PN_Disc8 = "0"
                    Return Me._PN_Disc8
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc8 = value
                End Set
            End Property
            Public Property PN_Disc9() As String
                Get
                    If Me._PN_Disc9.NullOrWhiteSpace Then Me._PN_Disc9 = "0"
                    Return Me._PN_Disc9
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc9 = value
                End Set
            End Property
            Public Property PN_Disc10() As String
                Get
                    If Me._PN_Disc10.NullOrWhiteSpace Then Me._PN_Disc10 = "0"
                    Return Me._PN_Disc10
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc10 = value
                End Set
            End Property
            Public Property PN_Disc11() As String
                Get
                    If Me._PN_Disc11.NullOrWhiteSpace Then Me._PN_Disc11 = "0"
                    Return Me._PN_Disc11
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc11 = value
                End Set
            End Property
            Public Property PN_Disc12() As String
                Get
                    If Me._PN_Disc12.NullOrWhiteSpace Then Me._PN_Disc12 = "0"
                    Return Me._PN_Disc12
                End Get
                Set(ByVal value As String)
                    Me._PN_Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' TP_Disc uses the same lazy "0" default. It is stored as text, so any arithmetic on
            ''' these values has to convert them first.
            ''' </summary>
            Public Property TP_Disc1() As String
                Get
                    ' TP_Disc1 is filled and cached independently of TN_Disc1 and PN_Disc1.
                    ' Reading one of them never fills the others.
                    If Me._TP_Disc1.NullOrWhiteSpace Then Me._TP_Disc1 = "0"
                    Return Me._TP_Disc1
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc1 = value
                End Set
            End Property
            Public Property TP_Disc2() As String
                Get
                    If Me._TP_Disc2.NullOrWhiteSpace Then Me._TP_Disc2 = "0"
                    Return Me._TP_Disc2
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc2 = value
                End Set
            End Property
            Public Property TP_Disc3() As String
                Get
                    If Me._TP_Disc3.NullOrWhiteSpace Then Me._TP_Disc3 = "0"
                    Return Me._TP_Disc3
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc3 = value
                End Set
            End Property
            Public Property TP_Disc4() As String
                Get
                    If Me._TP_Disc4.NullOrWhiteSpace Then Me._TP_Disc4 = "0"
                    Return Me._TP_Disc4
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc4 = value
                End Set
            End Property
            Public Property TP_Disc5() As String
                Get
                    If Me._TP_Disc5.NullOrWhiteSpace Then Me._TP_Disc5 = "0"
                    Return Me._TP_Disc5
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc5 = value
                End Set
            End Property
            Public Property TP_Disc6() As String
                Get
                    If Me._TP_Disc6.NullOrWhiteSpace Then Me._TP_Disc6 = "0"
                    Return Me._TP_Disc6
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc6 = value
                End Set
            End Property
            Public Property TP_Disc7() As String
                Get
                    If Me._TP_Disc7.NullOrWhiteSpace Then Me._TP_Disc7 = "0"
                    Return Me._TP_Disc7
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc7 = value
                End Set
            End Property
            Public Property TP_Disc8() As String
                Get
                    If Me._TP_Disc8.NullOrWhiteSpace Then Me._TP_Disc8 = "0"
                    Return Me._TP_Disc8
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc8 = value
                End Set
            End Property
            Public Property TP_Disc9() As String
                Get
                    If Me._TP_Disc9.NullOrWhiteSpace Then Me._TP_Disc9 = "0"
                    Return Me._TP_Disc9
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc9 = value
                End Set
            End Property
            Public Property TP_Disc10() As String
                Get
                    If Me._TP_Disc10.NullOrWhiteSpace Then Me._TP_Disc10 = "0"
                    Return Me._TP_Disc10
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc10 = value
                End Set
            End Property
            Public Property TP_Disc11() As String
                Get
                    If Me._TP_Disc11.NullOrWhiteSpace Then Me._TP_Disc11 = "0"
                    Return Me._TP_Disc11
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc11 = value
                End Set
            End Property
            Public Property TP_Disc12() As String
                Get
                    If Me._TP_Disc12.NullOrWhiteSpace Then Me._TP_Disc12 = "0"
                    Return Me._TP_Disc12
                End Get
                Set(ByVal value As String)
                    Me._TP_Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' PP_Disc is the last per-subject group and has the same "0" fill-in. It is not
            ''' derived from TN, PN or TP here. Each of the four groups is whatever was assigned, or
            ''' "0".
            ''' </summary>
            Public Property PP_Disc1() As String
                Get
                    ' PP_Disc1 holds only what was assigned, or "0". A percentage of "0" here can
                    ' mean either an assigned zero or a column that was never set.
                    If Me._PP_Disc1.NullOrWhiteSpace Then Me._PP_Disc1 = "0"
                    Return Me._PP_Disc1
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc1 = value
                End Set
            End Property
            Public Property PP_Disc2() As String
                Get
                    If Me._PP_Disc2.NullOrWhiteSpace Then Me._PP_Disc2 = "0"
                    Return Me._PP_Disc2
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc2 = value
                End Set
            End Property
            Public Property PP_Disc3() As String
                Get
                    If Me._PP_Disc3.NullOrWhiteSpace Then Me._PP_Disc3 = "0"
                    Return Me._PP_Disc3
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc3 = value
                End Set
            End Property
            Public Property PP_Disc4() As String
                Get
                    If Me._PP_Disc4.NullOrWhiteSpace Then Me._PP_Disc4 = "0"
                    Return Me._PP_Disc4
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc4 = value
                End Set
            End Property
            Public Property PP_Disc5() As String
                Get
                    If Me._PP_Disc5.NullOrWhiteSpace Then Me._PP_Disc5 = "0"
                    Return Me._PP_Disc5
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc5 = value
                End Set
            End Property
            Public Property PP_Disc6() As String
                Get
                    If Me._PP_Disc6.NullOrWhiteSpace Then Me._PP_Disc6 = "0"
                    Return Me._PP_Disc6
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc6 = value
                End Set
            End Property
            Public Property PP_Disc7() As String
                Get
                    If Me._PP_Disc7.NullOrWhiteSpace Then Me._PP_Disc7 = "0"
                    Return Me._PP_Disc7
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc7 = value
                End Set
            End Property
            Public Property PP_Disc8() As String
                Get
                    If Me._PP_Disc8.NullOrWhiteSpace Then Me._PP_Disc8 = "0"
                    Return Me._PP_Disc8
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc8 = value
                End Set
            End Property
            Public Property PP_Disc9() As String
                Get
                    If Me._PP_Disc9.NullOrWhiteSpace Then Me._PP_Disc9 = "0"
                    Return Me._PP_Disc9
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc9 = value
                End Set
            End Property
            Public Property PP_Disc10() As String
                Get
                    If Me._PP_Disc10.NullOrWhiteSpace Then Me._PP_Disc10 = "0"
                    Return Me._PP_Disc10
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc10 = value
                End Set
            End Property
            Public Property PP_Disc11() As String
                Get
                    If Me._PP_Disc11.NullOrWhiteSpace Then Me._PP_Disc11 = "0"
                    Return Me._PP_Disc11
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc11 = value
                End Set
            End Property
            Public Property PP_Disc12() As String
                Get
                    ' PP_Disc12 is the last of the 48 per-subject accessors, 12 for each of TN,
                    ' PN, TP and PP, and all of them share the same two-line getter.
                    If Me._PP_Disc12.NullOrWhiteSpace Then Me._PP_Disc12 = "0"
                    Return Me._PP_Disc12
                End Get
                Set(ByVal value As String)
                    Me._PP_Disc12 = value
                End Set
            End Property

#Region " Condução, Civilidade e Pontualidade (modelo A) "

            ''' <summary>
            ''' Only CD01 to CD04 have accessors in this class. Each one fills from valor when
            ''' blank and keeps that value after the first read.
            ''' </summary>
            Public Property CD01() As String
                Get
                    ' The CD properties take their default from the row's valor, as the Nota
                    ' properties do.
                    If Me._CD01.NullOrWhiteSpace Then Me._CD01 = valor
                    ' If valor was Nothing when CD01 was first read, this returns Nothing, and the
                    ' next read tries valor again.
                    Return Me._CD01
                End Get
                Set(ByVal value As String)
                    ' Assigning CD01 before it is read keeps valor out of this column, as long as
                    ' the assigned text is not blank.
                    Me._CD01 = value
                End Set
            End Property

            Public Property CD02() As String
                Get
                    ' valor is a Friend field, so code in the same assembly can set it. It has to
                    ' be set before CD02 is first read, or CD02 will hold Nothing or an earlier
                    ' value.
                    If Me._CD02.NullOrWhiteSpace Then Me._CD02 = valor
                    Return Me._CD02
                End Get
                Set(ByVal value As String)
                    Me._CD02 = value
                End Set
            End Property

            Public Property CD03() As String
                Get
                    ' CD03 keeps the string that valor referred to at its first non-blank read.
                    ' Strings are immutable, so later assignments to valor do not change that
                    ' text.
                    If Me._CD03.NullOrWhiteSpace Then Me._CD03 = valor
                    Return Me._CD03
                End Get
                Set(ByVal value As String)
                    Me._CD03 = value
                End Set
            End Property

            Public Property CD04() As String
                Get
                    ' CD04 is filled from valor independently of CD01 to CD03. If valor changed
                    ' between their first reads, the four CD columns can hold different text.
                    If Me._CD04.NullOrWhiteSpace Then Me._CD04 = valor
                    Return Me._CD04
                End Get
                Set(ByVal value As String)
                    Me._CD04 = value
                End Set
            End Property

#End Region

        End Class

    End Class

#End Region

End Class
End Namespace
