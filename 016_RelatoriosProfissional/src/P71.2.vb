' Fills a Telerik report laid out as 30 repeated columns, plus a title area and a group footer.
' The constructor builds the designer controls and writes header text from a Construtor object.
' SetCabecalhoDaTabela then writes four header rows, matching column n to property n of each
' argument. AddSource binds the data, and its Formula overload also decides whether the footer is
' shown. The report has to be constructed first, because every other method writes to controls
' that InitializeComponent creates.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions

Partial Public Class P71
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)

        ' This call is required by the report designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so the designer-built items already exist when the
        ' report is passed in as Me.
        Utils.SetDadosComuns(Me)

        ' The two values fill the placeholders around a spaced hyphen, so a course name and a year
        ' range end up as one title string.
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
        txtMapaFaltas.Value = "Mapa de Faltas {0}".FormatWith(dados.DataDeXaY)
        txtNomeMod.Value = dados.NomeMod

        ' The same Titulo_FI text goes into each of the 30 column title boxes. Box k heads the
        ' column that SetCabecalhoDaTabela fills at index k, so a new column needs a line here and
        ' a line in each block there.
        txtTituloFI_1.Value = dados.Titulo_FI
        txtTituloFI_2.Value = dados.Titulo_FI
        txtTituloFI_3.Value = dados.Titulo_FI
        txtTituloFI_4.Value = dados.Titulo_FI
        txtTituloFI_5.Value = dados.Titulo_FI
        txtTituloFI_6.Value = dados.Titulo_FI
        txtTituloFI_7.Value = dados.Titulo_FI
        txtTituloFI_8.Value = dados.Titulo_FI
        txtTituloFI_9.Value = dados.Titulo_FI
        txtTituloFI_10.Value = dados.Titulo_FI
        txtTituloFI_11.Value = dados.Titulo_FI
        txtTituloFI_12.Value = dados.Titulo_FI
        txtTituloFI_13.Value = dados.Titulo_FI
        txtTituloFI_14.Value = dados.Titulo_FI
        txtTituloFI_15.Value = dados.Titulo_FI
        txtTituloFI_16.Value = dados.Titulo_FI
        txtTituloFI_17.Value = dados.Titulo_FI
        txtTituloFI_18.Value = dados.Titulo_FI
        txtTituloFI_19.Value = dados.Titulo_FI
        txtTituloFI_20.Value = dados.Titulo_FI
        txtTituloFI_21.Value = dados.Titulo_FI
        txtTituloFI_22.Value = dados.Titulo_FI
        txtTituloFI_23.Value = dados.Titulo_FI
        txtTituloFI_24.Value = dados.Titulo_FI
        txtTituloFI_25.Value = dados.Titulo_FI
        txtTituloFI_26.Value = dados.Titulo_FI
        txtTituloFI_27.Value = dados.Titulo_FI
        txtTituloFI_28.Value = dados.Titulo_FI
        txtTituloFI_29.Value = dados.Titulo_FI
        txtTituloFI_30.Value = dados.Titulo_FI

    End Sub

    ''' <summary>
    ''' The footer is switched on only when at least one row in ListaDados has FT_15, FI_15 and
    ''' FJ_15 all different from Nothing. FirstOrDefault returns Nothing when no row matches, and
    ''' also when the list is empty, and in both cases the footer keeps its designer setting. The
    ''' report is bound to the whole Formula object, not to ListaDados.
    ''' </summary>
    Public Sub AddSource(items As Formula)

        ' And is not short-circuiting, so all three comparisons are evaluated for each row tested.
        ' FirstOrDefault still stops at the first row that passes.
        If Not IsNothing(items.ListaDados.FirstOrDefault(Function(s) s.FT_15 <> Nothing And s.FI_15 <> Nothing And s.FJ_15 <> Nothing)) Then
            groupFooterSection.Visible = True
        End If

        DataSource = items
    End Sub

    ''' <summary>
    ''' This overload binds the table directly and leaves the footer visibility as it is.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        DataSource = source
    End Sub

    ''' <summary>
    ''' Turns a zero count into a dash, so 0 gives "-" and 12 gives "12". Any other value, such as
    ''' -3, is passed through as its ordinary text "-3".
    ''' </summary>
    Public Shared Function VerificaSeEZero(source As Integer) As String
        Return If(source = 0, "-", source.ToString())
    End Function

    ''' <summary>
    ''' Writes four header rows of 30 cells each. Each argument supplies one row, and its property
    ''' number n goes to column n. Values are assigned as they are, with no zero or empty handling,
    ''' so each argument must be non-null.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina, tempo As Tempo, fi As FI, fjfi As FJFI)

        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10
        txtDisc11.Value = disciplina.Disc11
        txtDisc12.Value = disciplina.Disc12
        txtDisc13.Value = disciplina.Disc13
        txtDisc14.Value = disciplina.Disc14
        txtDisc15.Value = disciplina.Disc15
        txtDisc16.Value = disciplina.Disc16
        txtDisc17.Value = disciplina.Disc17
        txtDisc18.Value = disciplina.Disc18
        txtDisc19.Value = disciplina.Disc19
        txtDisc20.Value = disciplina.Disc20
        txtDisc21.Value = disciplina.Disc21
        txtDisc22.Value = disciplina.Disc22
        txtDisc23.Value = disciplina.Disc23
        txtDisc24.Value = disciplina.Disc24
        txtDisc25.Value = disciplina.Disc25
        txtDisc26.Value = disciplina.Disc26
        txtDisc27.Value = disciplina.Disc27
        txtDisc28.Value = disciplina.Disc28
        txtDisc29.Value = disciplina.Disc29
        txtDisc30.Value = disciplina.Disc30

        ' The second header row takes the TTempos values, using the same column indexes as the
        ' discipline names above.
        txtTempos1.Value = tempo.TTempos_1
        txtTempos2.Value = tempo.TTempos_2
        txtTempos3.Value = tempo.TTempos_3
        txtTempos4.Value = tempo.TTempos_4
        txtTempos5.Value = tempo.TTempos_5
        txtTempos6.Value = tempo.TTempos_6
        txtTempos7.Value = tempo.TTempos_7
        txtTempos8.Value = tempo.TTempos_8
        txtTempos9.Value = tempo.TTempos_9
        txtTempos10.Value = tempo.TTempos_10
        txtTempos11.Value = tempo.TTempos_11
        txtTempos12.Value = tempo.TTempos_12
        txtTempos13.Value = tempo.TTempos_13
        txtTempos14.Value = tempo.TTempos_14
        txtTempos15.Value = tempo.TTempos_15
        txtTempos16.Value = tempo.TTempos_16
        txtTempos17.Value = tempo.TTempos_17
        txtTempos18.Value = tempo.TTempos_18
        txtTempos19.Value = tempo.TTempos_19
        txtTempos20.Value = tempo.TTempos_20
        txtTempos21.Value = tempo.TTempos_21
        txtTempos22.Value = tempo.TTempos_22
        txtTempos23.Value = tempo.TTempos_23
        txtTempos24.Value = tempo.TTempos_24
        txtTempos25.Value = tempo.TTempos_25
        txtTempos26.Value = tempo.TTempos_26
        txtTempos27.Value = tempo.TTempos_27
        txtTempos28.Value = tempo.TTempos_28
        txtTempos29.Value = tempo.TTempos_29
        txtTempos30.Value = tempo.TTempos_30

        ' The third row takes the FI values in column order.
        txtFI1.Value = fi.FI_1
        txtFI2.Value = fi.FI_2
        txtFI3.Value = fi.FI_3
        txtFI4.Value = fi.FI_4
        txtFI5.Value = fi.FI_5
        txtFI6.Value = fi.FI_6
        txtFI7.Value = fi.FI_7
        txtFI8.Value = fi.FI_8
        txtFI9.Value = fi.FI_9
        txtFI10.Value = fi.FI_10
        txtFI11.Value = fi.FI_11
        txtFI12.Value = fi.FI_12
        txtFI13.Value = fi.FI_13
        txtFI14.Value = fi.FI_14
        txtFI15.Value = fi.FI_15
        txtFI16.Value = fi.FI_16
        txtFI17.Value = fi.FI_17
        txtFI18.Value = fi.FI_18
        txtFI19.Value = fi.FI_19
        txtFI20.Value = fi.FI_20
        txtFI21.Value = fi.FI_21
        txtFI22.Value = fi.FI_22
        txtFI23.Value = fi.FI_23
        txtFI24.Value = fi.FI_24
        txtFI25.Value = fi.FI_25
        txtFI26.Value = fi.FI_26
        txtFI27.Value = fi.FI_27
        txtFI28.Value = fi.FI_28
        txtFI29.Value = fi.FI_29
        txtFI30.Value = fi.FI_30

        ' The FJFI values go into the txtFIFJ boxes. The box names put the letter pair in the
        ' other order, but index n still matches column n.
        txtFIFJ1.Value = fjfi.FJFI_1
        txtFIFJ2.Value = fjfi.FJFI_2
        txtFIFJ3.Value = fjfi.FJFI_3
        txtFIFJ4.Value = fjfi.FJFI_4
        txtFIFJ5.Value = fjfi.FJFI_5
        txtFIFJ6.Value = fjfi.FJFI_6
        txtFIFJ7.Value = fjfi.FJFI_7
        txtFIFJ8.Value = fjfi.FJFI_8
        txtFIFJ9.Value = fjfi.FJFI_9
        txtFIFJ10.Value = fjfi.FJFI_10
        txtFIFJ11.Value = fjfi.FJFI_11
        txtFIFJ12.Value = fjfi.FJFI_12
        txtFIFJ13.Value = fjfi.FJFI_13
        txtFIFJ14.Value = fjfi.FJFI_14
        txtFIFJ15.Value = fjfi.FJFI_15
        txtFIFJ16.Value = fjfi.FJFI_16
        txtFIFJ17.Value = fjfi.FJFI_17
        txtFIFJ18.Value = fjfi.FJFI_18
        txtFIFJ19.Value = fjfi.FJFI_19
        txtFIFJ20.Value = fjfi.FJFI_20
        txtFIFJ21.Value = fjfi.FJFI_21
        txtFIFJ22.Value = fjfi.FJFI_22
        txtFIFJ23.Value = fjfi.FJFI_23
        txtFIFJ24.Value = fjfi.FJFI_24
        txtFIFJ25.Value = fjfi.FJFI_25
        txtFIFJ26.Value = fjfi.FJFI_26
        txtFIFJ27.Value = fjfi.FJFI_27
        txtFIFJ28.Value = fjfi.FJFI_28
        txtFIFJ29.Value = fjfi.FJFI_29
        txtFIFJ30.Value = fjfi.FJFI_30

    End Sub

End Class
