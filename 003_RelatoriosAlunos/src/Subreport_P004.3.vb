' Fills a Telerik subreport with course-plan data: the constructor sets the title and footer,
' SetCabecalhoDaTabela copies up to twenty-eight subject headings into many parallel rows of
' header text boxes, AddSource supplies the list of Formula rows, and SetToReport reveals the
' sections for one layout and binds the data. All of these share state through the MySource object
' built in the constructor. The heading method sets its MostraSegundaTabela flag, AddSource sets
' its DataSource, and SetToReport is the only step that assigns MySource itself as the report's
' DataSource.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Namespace Relatorios.Alunos
Partial Public Class Subreport_P004
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declares twelve heading boxes, txtDisc1_4 to txtDisc12_4. SetCabecalhoDaTabela fills them
    ''' with Disc1 to Disc12 only, so this row never shows headings 13 to 28.
    ''' </summary>
    Private WithEvents txtDisc1_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11_4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12_4 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Creates MySource before anything else so that every later method, each of which writes to
    ''' MySource, finds an instance. It then builds the designer layout and writes the title and
    ''' footer into it.
    ''' </summary>
    Sub New(ByVal dados As EB205_PlanoTurma.Construtor, ByVal titulo As String)
        MySource = New Source
        ' This call is required by the designer.
        InitializeComponent()
        ' Runs after InitializeComponent because the text box it writes to is created by that
        ' designer call.
        Me.txtTextBox40.Value = titulo
        ' Passes the page footer section and the whole dados object to Utils.setFooterPlanoTurma,
        ' which decides what the footer shows; this class stores no reference to dados.
        Utils.setFooterPlanoTurma(Me.PageFooterSection1, dados)
    End Sub


    ''' <summary>
    ''' Copies the headings of one NomeDisciplina into every header row by position, each value
    ''' unchanged; the only computed result is the MostraSegundaTabela flag at the end. A null
    ''' disciplina fails at the first member access, before any box is written.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal disciplina As NomeDisciplina)
        'Primeira tabela de disciplinas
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

        ' Second full row: txtDisc1_ through txtDisc28_ get exactly the same Disc1 to Disc28
        ' values as the row above, index for index.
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

        ' Rows _2 and _3 repeat the same one-to-one mapping of all twenty-eight headings.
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

        ' Rows _8, _9 and _10 hold only the second half of the headings with an offset of
        ' fourteen. Box n receives Disc(n+14), so txtDisc1_8 shows Disc15 and txtDisc14_8 shows
        ' Disc28.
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

        ' Row _4 stops at twelve boxes and receives Disc1 to Disc12. Rows _5, _6 and _7 below hold
        ' the first fourteen headings, matching the fourteen-box width of rows _8 to _10.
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

        ' Stores on MySource, not on a report section, whether the second group of headings is
        ' present. This is judged only by Disc15 through the NullOrWhiteSpace extension, negated.
        ' Disc16 to Disc28 are not consulted, so a value in Disc16 with a Disc15 that the check
        ' rejects still yields False.
        Me.MySource.MostraSegundaTabela = Not disciplina.Disc15.NullOrWhiteSpace
    End Sub


    ''' <summary>
    ''' Hands the Formula rows to MySource without binding them; the report only sees them once
    ''' SetToReport assigns MySource as its DataSource. Calling AddSource again replaces the
    ''' previous list on the same Source.
    ''' </summary>
    Sub AddSource(ByVal items As List(Of Formula))

        Me.MySource.DataSource = items
    End Sub

    ''' <summary>
    ''' Turns on the sections for one layout chosen by TipoRep and then binds MySource. It only ever
    ''' sets Visible to True, never False, so sections shown by an earlier call on the same instance
    ''' stay visible. The visibility of all other sections is left as it was.
    ''' </summary>
    Sub SetToReport(ByVal TipoRep As TipoRelatorio)
        Select Case TipoRep
            ' The portrait normal layout is the only case that reveals the detail section, paired
            ' with GroupFooterSection9 and no group header; each other case reveals a header and
            ' footer pair.
            Case TipoRelatorio.retratoTitularNormal
                Me.detail.Visible = True
                Me.GroupFooterSection9.Visible = True
            Case TipoRelatorio.retratoTitularVerso
                Me.groupFooterSection.Visible = True
                Me.groupHeaderSection.Visible = True
            Case TipoRelatorio.retratoTitularVersoContraverso
                Me.GroupFooterSection6.Visible = True
                Me.GroupHeaderSection6.Visible = True
            Case TipoRelatorio.retratoProjNormal
                Me.groupFooterSection3.Visible = True
                Me.groupHeaderSection3.Visible = True
            Case TipoRelatorio.paisagemTitularNormal
                Me.groupFooterSection1.Visible = True
                Me.groupHeaderSection1.Visible = True
            Case TipoRelatorio.paisagemTitularVerso
                Me.groupFooterSection2.Visible = True
                Me.groupHeaderSection2.Visible = True
            Case TipoRelatorio.paisagemTitularVersoContraverso
                Me.groupFooterSection4.Visible = True
                Me.groupHeaderSection4.Visible = True
            Case TipoRelatorio.paisagemProjNormal
                Me.groupHeaderSection5.Visible = True
                Me.groupFooterSection5.Visible = True
        End Select

        ' Runs for every TipoRep, including one that matches no Case, so data is bound even when
        ' no section was made visible.
        Me.DataSource = Me.MySource
    End Sub

    ''' <summary>
    ''' Shared state for the whole subreport: created in the constructor, filled by
    ''' SetCabecalhoDaTabela and AddSource, and bound by SetToReport. Because it is Friend, other
    ''' code in the same assembly can also read or replace it.
    ''' </summary>
    Friend Property MySource As Source

End Class
End Namespace
