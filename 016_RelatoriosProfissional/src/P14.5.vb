' Binds a Telerik report to a list of Formula.Dados rows and a Cabecalho header object, and writes
' that header's discipline, module and note values into the report's column header text boxes.
' Both SetToReport overloads follow one path: the DataTable overload converts rows with
' ToTypedList and hands off to the list overload. The list overload fills the headers first, then
' appends the rows to Source.Formula.ListaDados, stores the header on Source and assigns Source as
' DataSource. Source keeps its state between calls, so rows accumulate rather than replace.
' VerificaValor is a shared helper that turns an empty string into "--".
Imports MilaLia.Core.Extensions.Data

Partial Public Class P14
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Plain holder of report text values and Boolean flags, with auto-properties and no logic. The
    ''' String properties start as Nothing and the Boolean ones as False until a caller sets them.
    ''' </summary>
    Public Class Construtor
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property NomeEscola As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property Periodo As String
        Public Property CargoDireccao As String
        Public Property NomeDireccao As String
        Public Property LocalidadeEscola As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property Periodo2 As String
        Public Property TituloDT As String
        Public Property NomeDT As String
        Public Property TituloSecretario As String
        Public Property NomeSecretario As String
        Public Property TituloRelatorio As String
        ''' <summary>
        ''' This and the Esconde flags below are Booleans, so any flag a caller never sets stays
        ''' False.
        ''' </summary>
        Public Property SemRegistoFaltas As Boolean
        Public Property EscondeSecretario As Boolean
        Public Property EscondeDT As Boolean
        Public Property EscondeDiretor As Boolean
        Public Property EscondeDC As Boolean
        Public Property NomeDC As String
        Public Property Legenda As String
    End Class

    ''' <summary>
    ''' Main entry point. It needs Me.Source, Source.Formula and Source.Formula.ListaDados to exist
    ''' already, because it touches them directly without creating them. An empty items list still
    ''' sets the header text boxes and the Cabecalho and yields a report with no data rows. A null
    ''' items list makes List.AddRange throw ArgumentNullException after the header text boxes are
    ''' already set.
    ''' </summary>
    Public Sub SetToReport(items As List(Of Formula.Dados), cabecalho As Cabecalho)
        ' Header text boxes are filled before any data is touched. If cabecalho is Nothing, the
        ' first property read throws here, so Source is left unchanged instead of holding rows
        ' with no header.
        SetCabecalhoDaTabela(cabecalho)

        ' AddRange appends and does not clear. If SetToReport runs twice on the same instance with
        ' three rows each time, ListaDados ends up with six rows, and the first three appear
        ' twice.
        Me.Source.Formula.ListaDados.AddRange(items)
        ' The Cabecalho is stored on Source as well as copied into the text boxes, so anything
        ' bound to Source can reach the whole header object, not only the fields copied below.
        Me.Source.Cabecalho = cabecalho

        ' DataSource is assigned last, after Source already holds both the rows and the header.
        ' The report is then bound to fully populated data at the moment of assignment.
        Me.DataSource = Me.Source

    End Sub

    ''' <summary>
    ''' Copies header values into text boxes by matching index: txtDisc_g_n gets Disciplinan,
    ''' txtMod_g_n gets Modulon and txtNota_g_n gets Notan, where g is the group and n is the
    ''' column. Each value goes to several groups. For example, c.Disciplina10 is written to
    ''' txtDisc_1_10, txtDisc_2_10 and txtDisc_4_10. Numbering starts at 3 in every group. A text
    ''' box with no matching line here keeps whatever Value it already had. Adding a column means
    ''' adding one line to each group that should show it.
    ''' </summary>
    Private Sub SetCabecalhoDaTabela(c As Cabecalho)
        ' Group 1 disciplines cover indexes 3 to 48, which is 46 text boxes.
        txtDisc_1_3.Value = c.Disciplina3
        txtDisc_1_4.Value = c.Disciplina4
        txtDisc_1_5.Value = c.Disciplina5
        txtDisc_1_6.Value = c.Disciplina6
        txtDisc_1_7.Value = c.Disciplina7
        txtDisc_1_8.Value = c.Disciplina8
        txtDisc_1_9.Value = c.Disciplina9
        txtDisc_1_10.Value = c.Disciplina10
        txtDisc_1_11.Value = c.Disciplina11
        txtDisc_1_12.Value = c.Disciplina12
        txtDisc_1_13.Value = c.Disciplina13
        txtDisc_1_14.Value = c.Disciplina14
        txtDisc_1_15.Value = c.Disciplina15
        txtDisc_1_16.Value = c.Disciplina16
        txtDisc_1_17.Value = c.Disciplina17
        txtDisc_1_18.Value = c.Disciplina18
        txtDisc_1_19.Value = c.Disciplina19
        txtDisc_1_20.Value = c.Disciplina20
        txtDisc_1_21.Value = c.Disciplina21
        txtDisc_1_22.Value = c.Disciplina22
        txtDisc_1_23.Value = c.Disciplina23
        txtDisc_1_24.Value = c.Disciplina24
        txtDisc_1_25.Value = c.Disciplina25
        txtDisc_1_26.Value = c.Disciplina26
        txtDisc_1_27.Value = c.Disciplina27
        txtDisc_1_28.Value = c.Disciplina28
        txtDisc_1_29.Value = c.Disciplina29
        txtDisc_1_30.Value = c.Disciplina30
        txtDisc_1_31.Value = c.Disciplina31
        txtDisc_1_32.Value = c.Disciplina32
        txtDisc_1_33.Value = c.Disciplina33
        txtDisc_1_34.Value = c.Disciplina34
        txtDisc_1_35.Value = c.Disciplina35
        txtDisc_1_36.Value = c.Disciplina36
        txtDisc_1_37.Value = c.Disciplina37
        txtDisc_1_38.Value = c.Disciplina38
        txtDisc_1_39.Value = c.Disciplina39
        txtDisc_1_40.Value = c.Disciplina40
        txtDisc_1_41.Value = c.Disciplina41
        txtDisc_1_42.Value = c.Disciplina42
        txtDisc_1_43.Value = c.Disciplina43
        txtDisc_1_44.Value = c.Disciplina44
        txtDisc_1_45.Value = c.Disciplina45
        txtDisc_1_46.Value = c.Disciplina46
        txtDisc_1_47.Value = c.Disciplina47
        txtDisc_1_48.Value = c.Disciplina48
        ' Group 1 modules use the same 3 to 48 range as the group 1 disciplines, so column n
        ' always pairs Disciplinan with Modulon.
        txtMod_1_3.Value = c.Modulo3
        txtMod_1_4.Value = c.Modulo4
        txtMod_1_5.Value = c.Modulo5
        txtMod_1_6.Value = c.Modulo6
        txtMod_1_7.Value = c.Modulo7
        txtMod_1_8.Value = c.Modulo8
        txtMod_1_9.Value = c.Modulo9
        txtMod_1_10.Value = c.Modulo10
        txtMod_1_11.Value = c.Modulo11
        txtMod_1_12.Value = c.Modulo12
        txtMod_1_13.Value = c.Modulo13
        txtMod_1_14.Value = c.Modulo14
        txtMod_1_15.Value = c.Modulo15
        txtMod_1_16.Value = c.Modulo16
        txtMod_1_17.Value = c.Modulo17
        txtMod_1_18.Value = c.Modulo18
        txtMod_1_19.Value = c.Modulo19
        txtMod_1_20.Value = c.Modulo20
        txtMod_1_21.Value = c.Modulo21
        txtMod_1_22.Value = c.Modulo22
        txtMod_1_23.Value = c.Modulo23
        txtMod_1_24.Value = c.Modulo24
        txtMod_1_25.Value = c.Modulo25
        txtMod_1_26.Value = c.Modulo26
        txtMod_1_27.Value = c.Modulo27
        txtMod_1_28.Value = c.Modulo28
        txtMod_1_29.Value = c.Modulo29
        txtMod_1_30.Value = c.Modulo30
        txtMod_1_31.Value = c.Modulo31
        txtMod_1_32.Value = c.Modulo32
        txtMod_1_33.Value = c.Modulo33
        txtMod_1_34.Value = c.Modulo34
        txtMod_1_35.Value = c.Modulo35
        txtMod_1_36.Value = c.Modulo36
        txtMod_1_37.Value = c.Modulo37
        txtMod_1_38.Value = c.Modulo38
        txtMod_1_39.Value = c.Modulo39
        txtMod_1_40.Value = c.Modulo40
        txtMod_1_41.Value = c.Modulo41
        txtMod_1_42.Value = c.Modulo42
        txtMod_1_43.Value = c.Modulo43
        txtMod_1_44.Value = c.Modulo44
        txtMod_1_45.Value = c.Modulo45
        txtMod_1_46.Value = c.Modulo46
        txtMod_1_47.Value = c.Modulo47
        txtMod_1_48.Value = c.Modulo48

        ' Group 2 repeats exactly the same Disciplina values as group 1. Editing one group without
        ' the other makes the two header rows show different text for the same column.
        txtDisc_2_3.Value = c.Disciplina3
        txtDisc_2_4.Value = c.Disciplina4
        txtDisc_2_5.Value = c.Disciplina5
        txtDisc_2_6.Value = c.Disciplina6
        txtDisc_2_7.Value = c.Disciplina7
        txtDisc_2_8.Value = c.Disciplina8
        txtDisc_2_9.Value = c.Disciplina9
        txtDisc_2_10.Value = c.Disciplina10
        txtDisc_2_11.Value = c.Disciplina11
        txtDisc_2_12.Value = c.Disciplina12
        txtDisc_2_13.Value = c.Disciplina13
        txtDisc_2_14.Value = c.Disciplina14
        txtDisc_2_15.Value = c.Disciplina15
        txtDisc_2_16.Value = c.Disciplina16
        txtDisc_2_17.Value = c.Disciplina17
        txtDisc_2_18.Value = c.Disciplina18
        txtDisc_2_19.Value = c.Disciplina19
        txtDisc_2_20.Value = c.Disciplina20
        txtDisc_2_21.Value = c.Disciplina21
        txtDisc_2_22.Value = c.Disciplina22
        txtDisc_2_23.Value = c.Disciplina23
        txtDisc_2_24.Value = c.Disciplina24
        txtDisc_2_25.Value = c.Disciplina25
        txtDisc_2_26.Value = c.Disciplina26
        txtDisc_2_27.Value = c.Disciplina27
        txtDisc_2_28.Value = c.Disciplina28
        txtDisc_2_29.Value = c.Disciplina29
        txtDisc_2_30.Value = c.Disciplina30
        txtDisc_2_31.Value = c.Disciplina31
        txtDisc_2_32.Value = c.Disciplina32
        txtDisc_2_33.Value = c.Disciplina33
        txtDisc_2_34.Value = c.Disciplina34
        txtDisc_2_35.Value = c.Disciplina35
        txtDisc_2_36.Value = c.Disciplina36
        txtDisc_2_37.Value = c.Disciplina37
        txtDisc_2_38.Value = c.Disciplina38
        txtDisc_2_39.Value = c.Disciplina39
        txtDisc_2_40.Value = c.Disciplina40
        txtDisc_2_41.Value = c.Disciplina41
        txtDisc_2_42.Value = c.Disciplina42
        txtDisc_2_43.Value = c.Disciplina43
        txtDisc_2_44.Value = c.Disciplina44
        txtDisc_2_45.Value = c.Disciplina45
        txtDisc_2_46.Value = c.Disciplina46
        txtDisc_2_47.Value = c.Disciplina47
        txtDisc_2_48.Value = c.Disciplina48
        ' Group 2 modules mirror the group 1 module lines for indexes 3 to 48.
        txtMod_2_3.Value = c.Modulo3
        txtMod_2_4.Value = c.Modulo4
        txtMod_2_5.Value = c.Modulo5
        txtMod_2_6.Value = c.Modulo6
        txtMod_2_7.Value = c.Modulo7
        txtMod_2_8.Value = c.Modulo8
        txtMod_2_9.Value = c.Modulo9
        txtMod_2_10.Value = c.Modulo10
        txtMod_2_11.Value = c.Modulo11
        txtMod_2_12.Value = c.Modulo12
        txtMod_2_13.Value = c.Modulo13
        txtMod_2_14.Value = c.Modulo14
        txtMod_2_15.Value = c.Modulo15
        txtMod_2_16.Value = c.Modulo16
        txtMod_2_17.Value = c.Modulo17
        txtMod_2_18.Value = c.Modulo18
        txtMod_2_19.Value = c.Modulo19
        txtMod_2_20.Value = c.Modulo20
        txtMod_2_21.Value = c.Modulo21
        txtMod_2_22.Value = c.Modulo22
        txtMod_2_23.Value = c.Modulo23
        txtMod_2_24.Value = c.Modulo24
        txtMod_2_25.Value = c.Modulo25
        txtMod_2_26.Value = c.Modulo26
        txtMod_2_27.Value = c.Modulo27
        txtMod_2_28.Value = c.Modulo28
        txtMod_2_29.Value = c.Modulo29
        txtMod_2_30.Value = c.Modulo30
        txtMod_2_31.Value = c.Modulo31
        txtMod_2_32.Value = c.Modulo32
        txtMod_2_33.Value = c.Modulo33
        txtMod_2_34.Value = c.Modulo34
        txtMod_2_35.Value = c.Modulo35
        txtMod_2_36.Value = c.Modulo36
        txtMod_2_37.Value = c.Modulo37
        txtMod_2_38.Value = c.Modulo38
        txtMod_2_39.Value = c.Modulo39
        txtMod_2_40.Value = c.Modulo40
        txtMod_2_41.Value = c.Modulo41
        txtMod_2_42.Value = c.Modulo42
        txtMod_2_43.Value = c.Modulo43
        txtMod_2_44.Value = c.Modulo44
        txtMod_2_45.Value = c.Modulo45
        txtMod_2_46.Value = c.Modulo46
        txtMod_2_47.Value = c.Modulo47
        txtMod_2_48.Value = c.Modulo48

        ' Group 4 disciplines stop at index 46. Disciplina47 and Disciplina48 therefore appear
        ' only in groups 1 and 2.
        txtDisc_4_3.Value = c.Disciplina3
        txtDisc_4_4.Value = c.Disciplina4
        txtDisc_4_5.Value = c.Disciplina5
        txtDisc_4_6.Value = c.Disciplina6
        txtDisc_4_7.Value = c.Disciplina7
        txtDisc_4_8.Value = c.Disciplina8
        txtDisc_4_9.Value = c.Disciplina9
        txtDisc_4_10.Value = c.Disciplina10
        txtDisc_4_11.Value = c.Disciplina11
        txtDisc_4_12.Value = c.Disciplina12
        txtDisc_4_13.Value = c.Disciplina13
        txtDisc_4_14.Value = c.Disciplina14
        txtDisc_4_15.Value = c.Disciplina15
        txtDisc_4_16.Value = c.Disciplina16
        txtDisc_4_17.Value = c.Disciplina17
        txtDisc_4_18.Value = c.Disciplina18
        txtDisc_4_19.Value = c.Disciplina19
        txtDisc_4_20.Value = c.Disciplina20
        txtDisc_4_21.Value = c.Disciplina21
        txtDisc_4_22.Value = c.Disciplina22
        txtDisc_4_23.Value = c.Disciplina23
        txtDisc_4_24.Value = c.Disciplina24
        txtDisc_4_25.Value = c.Disciplina25
        txtDisc_4_26.Value = c.Disciplina26
        txtDisc_4_27.Value = c.Disciplina27
        txtDisc_4_28.Value = c.Disciplina28
        txtDisc_4_29.Value = c.Disciplina29
        txtDisc_4_30.Value = c.Disciplina30
        txtDisc_4_31.Value = c.Disciplina31
        txtDisc_4_32.Value = c.Disciplina32
        txtDisc_4_33.Value = c.Disciplina33
        txtDisc_4_34.Value = c.Disciplina34
        txtDisc_4_35.Value = c.Disciplina35
        txtDisc_4_36.Value = c.Disciplina36
        txtDisc_4_37.Value = c.Disciplina37
        txtDisc_4_38.Value = c.Disciplina38
        txtDisc_4_39.Value = c.Disciplina39
        txtDisc_4_40.Value = c.Disciplina40
        txtDisc_4_41.Value = c.Disciplina41
        txtDisc_4_42.Value = c.Disciplina42
        txtDisc_4_43.Value = c.Disciplina43
        txtDisc_4_44.Value = c.Disciplina44
        txtDisc_4_45.Value = c.Disciplina45
        txtDisc_4_46.Value = c.Disciplina46
        ' Group 4 modules also stop at 46, which keeps them aligned with the group 4 discipline
        ' columns above.
        txtMod_4_3.Value = c.Modulo3
        txtMod_4_4.Value = c.Modulo4
        txtMod_4_5.Value = c.Modulo5
        txtMod_4_6.Value = c.Modulo6
        txtMod_4_7.Value = c.Modulo7
        txtMod_4_8.Value = c.Modulo8
        txtMod_4_9.Value = c.Modulo9
        txtMod_4_10.Value = c.Modulo10
        txtMod_4_11.Value = c.Modulo11
        txtMod_4_12.Value = c.Modulo12
        txtMod_4_13.Value = c.Modulo13
        txtMod_4_14.Value = c.Modulo14
        txtMod_4_15.Value = c.Modulo15
        txtMod_4_16.Value = c.Modulo16
        txtMod_4_17.Value = c.Modulo17
        txtMod_4_18.Value = c.Modulo18
        txtMod_4_19.Value = c.Modulo19
        txtMod_4_20.Value = c.Modulo20
        txtMod_4_21.Value = c.Modulo21
        txtMod_4_22.Value = c.Modulo22
        txtMod_4_23.Value = c.Modulo23
        txtMod_4_24.Value = c.Modulo24
        txtMod_4_25.Value = c.Modulo25
        txtMod_4_26.Value = c.Modulo26
        txtMod_4_27.Value = c.Modulo27
        txtMod_4_28.Value = c.Modulo28
        txtMod_4_29.Value = c.Modulo29
        txtMod_4_30.Value = c.Modulo30
        txtMod_4_31.Value = c.Modulo31
        txtMod_4_32.Value = c.Modulo32
        txtMod_4_33.Value = c.Modulo33
        txtMod_4_34.Value = c.Modulo34
        txtMod_4_35.Value = c.Modulo35
        txtMod_4_36.Value = c.Modulo36
        txtMod_4_37.Value = c.Modulo37
        txtMod_4_38.Value = c.Modulo38
        txtMod_4_39.Value = c.Modulo39
        txtMod_4_40.Value = c.Modulo40
        txtMod_4_41.Value = c.Modulo41
        txtMod_4_42.Value = c.Modulo42
        txtMod_4_43.Value = c.Modulo43
        txtMod_4_44.Value = c.Modulo44
        txtMod_4_45.Value = c.Modulo45
        txtMod_4_46.Value = c.Modulo46
        ' Nota values fill a separate set of text boxes. Group 1 covers indexes 3 to 48, the same
        ' range as the group 1 disciplines and modules.
        txtNota_1_3.Value = c.Nota3
        txtNota_1_4.Value = c.Nota4
        txtNota_1_5.Value = c.Nota5
        txtNota_1_6.Value = c.Nota6
        txtNota_1_7.Value = c.Nota7
        txtNota_1_8.Value = c.Nota8
        txtNota_1_9.Value = c.Nota9
        txtNota_1_10.Value = c.Nota10
        txtNota_1_11.Value = c.Nota11
        txtNota_1_12.Value = c.Nota12
        txtNota_1_13.Value = c.Nota13
        txtNota_1_14.Value = c.Nota14
        txtNota_1_15.Value = c.Nota15
        txtNota_1_16.Value = c.Nota16
        txtNota_1_17.Value = c.Nota17
        txtNota_1_18.Value = c.Nota18
        txtNota_1_19.Value = c.Nota19
        txtNota_1_20.Value = c.Nota20
        txtNota_1_21.Value = c.Nota21
        txtNota_1_22.Value = c.Nota22
        txtNota_1_23.Value = c.Nota23
        txtNota_1_24.Value = c.Nota24
        txtNota_1_25.Value = c.Nota25
        txtNota_1_26.Value = c.Nota26
        txtNota_1_27.Value = c.Nota27
        txtNota_1_28.Value = c.Nota28
        txtNota_1_29.Value = c.Nota29
        txtNota_1_30.Value = c.Nota30
        txtNota_1_31.Value = c.Nota31
        txtNota_1_32.Value = c.Nota32
        txtNota_1_33.Value = c.Nota33
        txtNota_1_34.Value = c.Nota34
        txtNota_1_35.Value = c.Nota35
        txtNota_1_36.Value = c.Nota36
        txtNota_1_37.Value = c.Nota37
        txtNota_1_38.Value = c.Nota38
        txtNota_1_39.Value = c.Nota39
        txtNota_1_40.Value = c.Nota40
        txtNota_1_41.Value = c.Nota41
        txtNota_1_42.Value = c.Nota42
        txtNota_1_43.Value = c.Nota43
        txtNota_1_44.Value = c.Nota44
        txtNota_1_45.Value = c.Nota45
        txtNota_1_46.Value = c.Nota46
        txtNota_1_47.Value = c.Nota47
        txtNota_1_48.Value = c.Nota48
        ' Group 2 Nota text boxes cover only indexes 3 to 46. Nota47 and Nota48 are therefore
        ' written only to the group 1 text boxes above.
        txtNota_2_3.Value = c.Nota3
        txtNota_2_4.Value = c.Nota4
        txtNota_2_5.Value = c.Nota5
        txtNota_2_6.Value = c.Nota6
        txtNota_2_7.Value = c.Nota7
        txtNota_2_8.Value = c.Nota8
        txtNota_2_9.Value = c.Nota9
        txtNota_2_10.Value = c.Nota10
        txtNota_2_11.Value = c.Nota11
        txtNota_2_12.Value = c.Nota12
        txtNota_2_13.Value = c.Nota13
        txtNota_2_14.Value = c.Nota14
        txtNota_2_15.Value = c.Nota15
        txtNota_2_16.Value = c.Nota16
        txtNota_2_17.Value = c.Nota17
        txtNota_2_18.Value = c.Nota18
        txtNota_2_19.Value = c.Nota19
        txtNota_2_20.Value = c.Nota20
        txtNota_2_21.Value = c.Nota21
        txtNota_2_22.Value = c.Nota22
        txtNota_2_23.Value = c.Nota23
        txtNota_2_24.Value = c.Nota24
        txtNota_2_25.Value = c.Nota25
        txtNota_2_26.Value = c.Nota26
        txtNota_2_27.Value = c.Nota27
        txtNota_2_28.Value = c.Nota28
        txtNota_2_29.Value = c.Nota29
        txtNota_2_30.Value = c.Nota30
        txtNota_2_31.Value = c.Nota31
        txtNota_2_32.Value = c.Nota32
        txtNota_2_33.Value = c.Nota33
        txtNota_2_34.Value = c.Nota34
        txtNota_2_35.Value = c.Nota35
        txtNota_2_36.Value = c.Nota36
        txtNota_2_37.Value = c.Nota37
        txtNota_2_38.Value = c.Nota38
        txtNota_2_39.Value = c.Nota39
        txtNota_2_40.Value = c.Nota40
        txtNota_2_41.Value = c.Nota41
        txtNota_2_42.Value = c.Nota42
        txtNota_2_43.Value = c.Nota43
        txtNota_2_44.Value = c.Nota44
        txtNota_2_45.Value = c.Nota45
        txtNota_2_46.Value = c.Nota46
    End Sub

    ''' <summary>
    ''' Converts each DataTable row to a Formula.Dados with the ToTypedList extension, then calls
    ''' the list overload. The result has the same ordering and append behaviour: calling this twice
    ''' also accumulates rows in Source.
    ''' </summary>
    Public Sub SetToReport(ByVal source As DataTable, ByVal cabecalho As Cabecalho)
        Me.SetToReport(source.ToTypedList(Of Formula.Dados)(), cabecalho)
    End Sub


    ''' <summary>
    ''' Shared, so it can be called without a report instance. It returns the input unchanged unless
    ''' it is empty, in which case it returns "--". Examples: "14" returns "14", "" returns "--",
    ''' and a single space returns the space unchanged because no trimming happens.
    ''' </summary>
    Public Shared Function VerificaValor(source As String) As String
        ' Visual Basic's = operator on strings treats Nothing as equal to "", so a Nothing input
        ' also takes this branch and returns "--" instead of Nothing.
        If source = "" Then
            Return "--"
        Else
            Return source
        End If
    End Function
End Class
