' Fills a Telerik report's column headers with subject names, binds its row data and picks which
' sections print. SetCabecalhoDaTabela copies the names from a NomeDisciplina into several rows of
' header text boxes and sets the MySource.MostraSegundaTabela flag. The AddSource overloads turn
' either a sequence of Formula or a DataTable into a list and put it in MySource.DataSource.
' SetToReport makes the section pair for one TipoRelatorio visible and then assigns MySource as
' the report's DataSource. All three methods work on the same MySource object, which this partial
' class uses but does not create.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace P04_RelacaoTurma
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' txtDisc1 to txtDisc28 form one full-width header row. SetCabecalhoDaTabela gives the text
    ''' box numbered N the subject name DiscN, so txtDisc28 shows Disc28.
    ''' </summary>
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc23 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc24 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc25 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc26 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc27 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc28 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These fourteen boxes belong to a second-half header row: txtDiscN_9 shows Disc(N+14), so
    ''' txtDisc1_9 shows Disc15 and txtDisc14_9 shows Disc28.
    ''' </summary>
    Private WithEvents txtDisc1_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13_9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14_9 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each value selects one pair of report sections in SetToReport. P04 is the only value that
    ''' uses the detail section instead of a header/footer pair.
    ''' </summary>
    Public Enum TipoRelatorio
        P04 = 0
        P04b = 1
        P04c = 2
        P04e = 3
        P04f = 4
        P04g = 5
        P04h = 6
        P04i = 7
    End Enum

    ''' <summary>
    ''' Copies the same subject list into every header layout the report defines, so whichever
    ''' sections SetToReport shows later already carry the names. The method only assigns Value
    ''' properties and sets one flag on MySource. Calling it again overwrites the earlier names.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        ' Full 28-column header in which position N shows DiscN.
        Me.txtDisc1.Value = disciplina.Disc1
        Me.txtDisc2.Value = disciplina.Disc2
        Me.txtDisc3.Value = disciplina.Disc3
        Me.txtDisc4.Value = disciplina.Disc4
        Me.txtDisc5.Value = disciplina.Disc5
        Me.txtDisc6.Value = disciplina.Disc6
        Me.txtDisc7.Value = disciplina.Disc7
        Me.txtDisc8.Value = disciplina.Disc8
        Me.txtDisc9.Value = disciplina.Disc9
        Me.txtDisc10.Value = disciplina.Disc10
        Me.txtDisc11.Value = disciplina.Disc11
        Me.txtDisc12.Value = disciplina.Disc12
        Me.txtDisc13.Value = disciplina.Disc13
        Me.txtDisc14.Value = disciplina.Disc14
        Me.txtDisc15.Value = disciplina.Disc15
        Me.txtDisc16.Value = disciplina.Disc16
        Me.txtDisc17.Value = disciplina.Disc17
        Me.txtDisc18.Value = disciplina.Disc18
        Me.txtDisc19.Value = disciplina.Disc19
        Me.txtDisc20.Value = disciplina.Disc20
        Me.txtDisc21.Value = disciplina.Disc21
        Me.txtDisc22.Value = disciplina.Disc22
        Me.txtDisc23.Value = disciplina.Disc23
        Me.txtDisc24.Value = disciplina.Disc24
        Me.txtDisc25.Value = disciplina.Disc25
        Me.txtDisc26.Value = disciplina.Disc26
        Me.txtDisc27.Value = disciplina.Disc27
        Me.txtDisc28.Value = disciplina.Disc28

        ' The txtDiscN_ boxes repeat the full 28-column mapping for another section layout.
        Me.txtDisc1_.Value = disciplina.Disc1
        Me.txtDisc2_.Value = disciplina.Disc2
        Me.txtDisc3_.Value = disciplina.Disc3
        Me.txtDisc4_.Value = disciplina.Disc4
        Me.txtDisc5_.Value = disciplina.Disc5
        Me.txtDisc6_.Value = disciplina.Disc6
        Me.txtDisc7_.Value = disciplina.Disc7
        Me.txtDisc8_.Value = disciplina.Disc8
        Me.txtDisc9_.Value = disciplina.Disc9
        Me.txtDisc10_.Value = disciplina.Disc10
        Me.txtDisc11_.Value = disciplina.Disc11
        Me.txtDisc12_.Value = disciplina.Disc12
        Me.txtDisc13_.Value = disciplina.Disc13
        Me.txtDisc14_.Value = disciplina.Disc14
        Me.txtDisc15_.Value = disciplina.Disc15
        Me.txtDisc16_.Value = disciplina.Disc16
        Me.txtDisc17_.Value = disciplina.Disc17
        Me.txtDisc18_.Value = disciplina.Disc18
        Me.txtDisc19_.Value = disciplina.Disc19
        Me.txtDisc20_.Value = disciplina.Disc20
        Me.txtDisc21_.Value = disciplina.Disc21
        Me.txtDisc22_.Value = disciplina.Disc22
        Me.txtDisc23_.Value = disciplina.Disc23
        Me.txtDisc24_.Value = disciplina.Disc24
        Me.txtDisc25_.Value = disciplina.Disc25
        Me.txtDisc26_.Value = disciplina.Disc26
        Me.txtDisc27_.Value = disciplina.Disc27
        Me.txtDisc28_.Value = disciplina.Disc28

        ' The _2 row is a third copy of the 28-column mapping.
        Me.txtDisc1_2.Value = disciplina.Disc1
        Me.txtDisc2_2.Value = disciplina.Disc2
        Me.txtDisc3_2.Value = disciplina.Disc3
        Me.txtDisc4_2.Value = disciplina.Disc4
        Me.txtDisc5_2.Value = disciplina.Disc5
        Me.txtDisc6_2.Value = disciplina.Disc6
        Me.txtDisc7_2.Value = disciplina.Disc7
        Me.txtDisc8_2.Value = disciplina.Disc8
        Me.txtDisc9_2.Value = disciplina.Disc9
        Me.txtDisc10_2.Value = disciplina.Disc10
        Me.txtDisc11_2.Value = disciplina.Disc11
        Me.txtDisc12_2.Value = disciplina.Disc12
        Me.txtDisc13_2.Value = disciplina.Disc13
        Me.txtDisc14_2.Value = disciplina.Disc14
        Me.txtDisc15_2.Value = disciplina.Disc15
        Me.txtDisc16_2.Value = disciplina.Disc16
        Me.txtDisc17_2.Value = disciplina.Disc17
        Me.txtDisc18_2.Value = disciplina.Disc18
        Me.txtDisc19_2.Value = disciplina.Disc19
        Me.txtDisc20_2.Value = disciplina.Disc20
        Me.txtDisc21_2.Value = disciplina.Disc21
        Me.txtDisc22_2.Value = disciplina.Disc22
        Me.txtDisc23_2.Value = disciplina.Disc23
        Me.txtDisc24_2.Value = disciplina.Disc24
        Me.txtDisc25_2.Value = disciplina.Disc25
        Me.txtDisc26_2.Value = disciplina.Disc26
        Me.txtDisc27_2.Value = disciplina.Disc27
        Me.txtDisc28_2.Value = disciplina.Disc28

        ' The _3 row repeats the mapping for all 28 columns.
        Me.txtDisc1_3.Value = disciplina.Disc1
        Me.txtDisc2_3.Value = disciplina.Disc2
        Me.txtDisc3_3.Value = disciplina.Disc3
        Me.txtDisc4_3.Value = disciplina.Disc4
        Me.txtDisc5_3.Value = disciplina.Disc5
        Me.txtDisc6_3.Value = disciplina.Disc6
        Me.txtDisc7_3.Value = disciplina.Disc7
        Me.txtDisc8_3.Value = disciplina.Disc8
        Me.txtDisc9_3.Value = disciplina.Disc9
        Me.txtDisc10_3.Value = disciplina.Disc10
        Me.txtDisc11_3.Value = disciplina.Disc11
        Me.txtDisc12_3.Value = disciplina.Disc12
        Me.txtDisc13_3.Value = disciplina.Disc13
        Me.txtDisc14_3.Value = disciplina.Disc14
        Me.txtDisc15_3.Value = disciplina.Disc15
        Me.txtDisc16_3.Value = disciplina.Disc16
        Me.txtDisc17_3.Value = disciplina.Disc17
        Me.txtDisc18_3.Value = disciplina.Disc18
        Me.txtDisc19_3.Value = disciplina.Disc19
        Me.txtDisc20_3.Value = disciplina.Disc20
        Me.txtDisc21_3.Value = disciplina.Disc21
        Me.txtDisc22_3.Value = disciplina.Disc22
        Me.txtDisc23_3.Value = disciplina.Disc23
        Me.txtDisc24_3.Value = disciplina.Disc24
        Me.txtDisc25_3.Value = disciplina.Disc25
        Me.txtDisc26_3.Value = disciplina.Disc26
        Me.txtDisc27_3.Value = disciplina.Disc27
        Me.txtDisc28_3.Value = disciplina.Disc28

        Me.txtDisc1_3.Value = disciplina.Disc1
        Me.txtDisc2_3.Value = disciplina.Disc2
        Me.txtDisc3_3.Value = disciplina.Disc3
        Me.txtDisc4_3.Value = disciplina.Disc4
        Me.txtDisc5_3.Value = disciplina.Disc5
        Me.txtDisc6_3.Value = disciplina.Disc6
        Me.txtDisc7_3.Value = disciplina.Disc7
        Me.txtDisc8_3.Value = disciplina.Disc8
        Me.txtDisc9_3.Value = disciplina.Disc9
        Me.txtDisc10_3.Value = disciplina.Disc10
        Me.txtDisc11_3.Value = disciplina.Disc11
        Me.txtDisc12_3.Value = disciplina.Disc12
        Me.txtDisc13_3.Value = disciplina.Disc13
        Me.txtDisc14_3.Value = disciplina.Disc14

        ' The _8, _9 and _10 rows are 14-column tables that start at the fifteenth subject.
        ' Position N shows Disc(N+14), so txtDisc1_8 gets Disc15 and txtDisc14_8 gets Disc28.
        Me.txtDisc1_8.Value = disciplina.Disc15
        Me.txtDisc2_8.Value = disciplina.Disc16
        Me.txtDisc3_8.Value = disciplina.Disc17
        Me.txtDisc4_8.Value = disciplina.Disc18
        Me.txtDisc5_8.Value = disciplina.Disc19
        Me.txtDisc6_8.Value = disciplina.Disc20
        Me.txtDisc7_8.Value = disciplina.Disc21
        Me.txtDisc8_8.Value = disciplina.Disc22
        Me.txtDisc9_8.Value = disciplina.Disc23
        Me.txtDisc10_8.Value = disciplina.Disc24
        Me.txtDisc11_8.Value = disciplina.Disc25
        Me.txtDisc12_8.Value = disciplina.Disc26
        Me.txtDisc13_8.Value = disciplina.Disc27
        Me.txtDisc14_8.Value = disciplina.Disc28

        ' Same offset of 14 as the _8 row: txtDisc5_9 shows Disc19.
        Me.txtDisc1_9.Value = disciplina.Disc15
        Me.txtDisc2_9.Value = disciplina.Disc16
        Me.txtDisc3_9.Value = disciplina.Disc17
        Me.txtDisc4_9.Value = disciplina.Disc18
        Me.txtDisc5_9.Value = disciplina.Disc19
        Me.txtDisc6_9.Value = disciplina.Disc20
        Me.txtDisc7_9.Value = disciplina.Disc21
        Me.txtDisc8_9.Value = disciplina.Disc22
        Me.txtDisc9_9.Value = disciplina.Disc23
        Me.txtDisc10_9.Value = disciplina.Disc24
        Me.txtDisc11_9.Value = disciplina.Disc25
        Me.txtDisc12_9.Value = disciplina.Disc26
        Me.txtDisc13_9.Value = disciplina.Disc27
        Me.txtDisc14_9.Value = disciplina.Disc28


        ' Third 14-column row with the same offset: txtDisc10_10 shows Disc24.
        Me.txtDisc1_10.Value = disciplina.Disc15
        Me.txtDisc2_10.Value = disciplina.Disc16
        Me.txtDisc3_10.Value = disciplina.Disc17
        Me.txtDisc4_10.Value = disciplina.Disc18
        Me.txtDisc5_10.Value = disciplina.Disc19
        Me.txtDisc6_10.Value = disciplina.Disc20
        Me.txtDisc7_10.Value = disciplina.Disc21
        Me.txtDisc8_10.Value = disciplina.Disc22
        Me.txtDisc9_10.Value = disciplina.Disc23
        Me.txtDisc10_10.Value = disciplina.Disc24
        Me.txtDisc11_10.Value = disciplina.Disc25
        Me.txtDisc12_10.Value = disciplina.Disc26
        Me.txtDisc13_10.Value = disciplina.Disc27
        Me.txtDisc14_10.Value = disciplina.Disc28

        ' The _4 row has only twelve columns, so it receives Disc1 through Disc12 and never the
        ' later names.
        Me.txtDisc1_4.Value = disciplina.Disc1
        Me.txtDisc2_4.Value = disciplina.Disc2
        Me.txtDisc3_4.Value = disciplina.Disc3
        Me.txtDisc4_4.Value = disciplina.Disc4
        Me.txtDisc5_4.Value = disciplina.Disc5
        Me.txtDisc6_4.Value = disciplina.Disc6
        Me.txtDisc7_4.Value = disciplina.Disc7
        Me.txtDisc8_4.Value = disciplina.Disc8
        Me.txtDisc9_4.Value = disciplina.Disc9
        Me.txtDisc10_4.Value = disciplina.Disc10
        Me.txtDisc11_4.Value = disciplina.Disc11
        Me.txtDisc12_4.Value = disciplina.Disc12

        ' The _5, _6 and _7 rows are 14-column first-half tables. Position N shows DiscN for N
        ' from 1 to 14, which pairs them with the offset rows above.
        Me.txtDisc1_5.Value = disciplina.Disc1
        Me.txtDisc2_5.Value = disciplina.Disc2
        Me.txtDisc3_5.Value = disciplina.Disc3
        Me.txtDisc4_5.Value = disciplina.Disc4
        Me.txtDisc5_5.Value = disciplina.Disc5
        Me.txtDisc6_5.Value = disciplina.Disc6
        Me.txtDisc7_5.Value = disciplina.Disc7
        Me.txtDisc8_5.Value = disciplina.Disc8
        Me.txtDisc9_5.Value = disciplina.Disc9
        Me.txtDisc10_5.Value = disciplina.Disc10
        Me.txtDisc11_5.Value = disciplina.Disc11
        Me.txtDisc12_5.Value = disciplina.Disc12
        Me.txtDisc13_5.Value = disciplina.Disc13
        Me.txtDisc14_5.Value = disciplina.Disc14

        ' Same first-half mapping as the _5 row, here for the _6 boxes.
        Me.txtDisc1_6.Value = disciplina.Disc1
        Me.txtDisc2_6.Value = disciplina.Disc2
        Me.txtDisc3_6.Value = disciplina.Disc3
        Me.txtDisc4_6.Value = disciplina.Disc4
        Me.txtDisc5_6.Value = disciplina.Disc5
        Me.txtDisc6_6.Value = disciplina.Disc6
        Me.txtDisc7_6.Value = disciplina.Disc7
        Me.txtDisc8_6.Value = disciplina.Disc8
        Me.txtDisc9_6.Value = disciplina.Disc9
        Me.txtDisc10_6.Value = disciplina.Disc10
        Me.txtDisc11_6.Value = disciplina.Disc11
        Me.txtDisc12_6.Value = disciplina.Disc12
        Me.txtDisc13_6.Value = disciplina.Disc13
        Me.txtDisc14_6.Value = disciplina.Disc14

        ' Same first-half mapping again, for the _7 boxes.
        Me.txtDisc1_7.Value = disciplina.Disc1
        Me.txtDisc2_7.Value = disciplina.Disc2
        Me.txtDisc3_7.Value = disciplina.Disc3
        Me.txtDisc4_7.Value = disciplina.Disc4
        Me.txtDisc5_7.Value = disciplina.Disc5
        Me.txtDisc6_7.Value = disciplina.Disc6
        Me.txtDisc7_7.Value = disciplina.Disc7
        Me.txtDisc8_7.Value = disciplina.Disc8
        Me.txtDisc9_7.Value = disciplina.Disc9
        Me.txtDisc10_7.Value = disciplina.Disc10
        Me.txtDisc11_7.Value = disciplina.Disc11
        Me.txtDisc12_7.Value = disciplina.Disc12
        Me.txtDisc13_7.Value = disciplina.Disc13
        Me.txtDisc14_7.Value = disciplina.Disc14

        ' MostraSegundaTabela is the negation of the NullOrWhiteSpace check on Disc15, so the
        ' fifteenth subject name alone decides the flag. With 14 subjects and a blank Disc15 the
        ' flag is False, even though the second-half text boxes above were still assigned. With 20
        ' subjects Disc15 holds text and the flag is True.
        Me.MySource.MostraSegundaTabela = Not disciplina.Disc15.NullOrWhiteSpace
    End Sub

    ''' <summary>
    ''' ToList enumerates the sequence once, at this point, so MySource.DataSource holds a concrete
    ''' list rather than a query that could run again or change while the report renders. Passing
    ''' Nothing makes ToList throw before MySource is touched. An empty sequence gives an empty
    ''' list, which is still assigned.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        MySource.DataSource = items.ToList()
    End Sub

    ''' <summary>
    ''' Converts the table's rows to Formula objects with the ToTypedList extension and then hands
    ''' them to the sequence overload. Both overloads therefore end the same way: a list in
    ''' MySource.DataSource.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Only switches sections on and never sets any to False. Sections not named for the chosen
    ''' variant keep whatever Visible value they already had. A second call with a different variant
    ''' adds its pair to the first one instead of replacing it. A value outside the enum, such as
    ''' CType(9, TipoRelatorio), matches no Case, so no section changes, but MySource is still
    ''' bound.
    ''' </summary>
    Public Sub SetToReport(TipoRep As TipoRelatorio)
        Select Case TipoRep
            ' P04 shows the detail band, one row per data item, plus GroupFooterSection9. It shows
            ' no group header.
            Case TipoRelatorio.P04
                Me.detail.Visible = True
                Me.GroupFooterSection9.Visible = True
            ' Each later variant turns on a matching group header and footer. P04b uses the
            ' unnumbered pair; P04c, P04e, P04f, P04g, P04h and P04i use pairs 6, 3, 1, 2, 4 and
            ' 5.
            Case TipoRelatorio.P04b
                Me.groupFooterSection.Visible = True
                Me.groupHeaderSection.Visible = True
            Case TipoRelatorio.P04c
                Me.GroupFooterSection6.Visible = True
                Me.GroupHeaderSection6.Visible = True
            Case TipoRelatorio.P04e
                Me.groupFooterSection3.Visible = True
                Me.groupHeaderSection3.Visible = True
            Case TipoRelatorio.P04f
                Me.groupFooterSection1.Visible = True
                Me.groupHeaderSection1.Visible = True
            Case TipoRelatorio.P04g
                Me.groupFooterSection2.Visible = True
                Me.groupHeaderSection2.Visible = True
            Case TipoRelatorio.P04h
                Me.groupFooterSection4.Visible = True
                Me.groupHeaderSection4.Visible = True
            ' For P04i the header is set before the footer. These are two independent assignments,
            ' so the order has no effect.
            Case TipoRelatorio.P04i
                Me.groupHeaderSection5.Visible = True
                Me.groupFooterSection5.Visible = True
        End Select
        ' Runs after the Select for every variant, including unmatched ones. It makes MySource,
        ' with the list from AddSource and the flag from SetCabecalhoDaTabela, the report's data
        ' source.
        Me.DataSource = MySource
    End Sub
End Class
End Namespace
