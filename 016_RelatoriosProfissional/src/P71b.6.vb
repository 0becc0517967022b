' Fills a Telerik report for a class group's absence map. The constructor writes the page header
' from a Construtor object, one of the AddSource overloads binds the detail rows, and
' SetCabecalhoDaTabela fills a 24-column table header in which each column stacks a subject name,
' a time count and two more values. VerificaSeEZero turns zero counts into a dash for display. The
' nested FI class carries one string per column for one of the header rows.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports System.Data
Partial Public Class P71b
    Inherits Telerik.Reporting.Report

#Region "Construtores"

    ''' <summary>
    ''' Every text box assignment here depends on InitializeComponent having created the report
    ''' items first; setting them before that call would hit controls that do not exist yet.
    ''' </summary>
    Public Sub New(dados As Construtor)

        ' Required for telerik Reporting designer support
        InitializeComponent()

        ' Runs after InitializeComponent, so the shared setup receives a report whose items are
        ' already built, and before the header values below.
        Utils.SetDadosComuns(Me)

        ' The template puts NomeCurso before a dash and AddSource-independent AnoInicioFim after
        ' it, so a course "X" with period "Y" shows as "X - Y".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtAnoLetivo.Value = dados.AnoLetivo
        txtNomeTurma.Value = dados.NomeTurma
        ' DataDeXaY is appended after the fixed title text, so the date range appears in the
        ' heading itself rather than in a separate box.
        txtMapaFaltas.Value = "Mapa de Faltas {0}".FormatWith(dados.DataDeXaY)
        txtNomeMod.Value = dados.NomeMod
        ' The same Titulo_FI value is copied into all 24 column title boxes, so each column shows
        ' an identical label; adding a 25th column needs another line here.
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
    End Sub

    ''' <summary>
    ''' Overwrites the report's DataSource with an object; because both overloads assign the same
    ''' property, the last AddSource call wins.
    ''' </summary>
    Public Sub AddSource(items As Formula)
        Me.DataSource = items
    End Sub
    ''' <summary>
    ''' Same binding as the object overload, but for a DataTable, whose rows then drive the detail
    ''' section.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.DataSource = source
    End Sub

    ''' <summary>
    ''' Formats a count for display: any non-zero value, including a negative one, becomes its
    ''' digits, while zero becomes a dash, so 5 gives "5", -3 gives "-3" and 0 gives "-".
    ''' </summary>
    Public Shared Function VerificaSeEZero(source As Int32) As String

        If (Not source = 0) Then
            Return source.ToString()
        Else
            Return "-"
        End If

    End Function

#End Region

#Region "Classes"

    ''' <summary>
    ''' Fills the table header column by column, with column n of every row taken from property n of
    ''' the matching argument. The arguments are read in order disciplina, tempo, fi, fjfi, so a
    ''' Nothing argument raises an exception only when it is reached, leaving the rows before it
    ''' already written.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina, tempo As Tempo, fi As FI, fjfi As FJFI)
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
        ' Second header row: the TTempos values go under the subject names in the same column
        ' order.
        Me.txtTempos1.Value = tempo.TTempos_1
        Me.txtTempos2.Value = tempo.TTempos_2
        Me.txtTempos3.Value = tempo.TTempos_3
        Me.txtTempos4.Value = tempo.TTempos_4
        Me.txtTempos5.Value = tempo.TTempos_5
        Me.txtTempos6.Value = tempo.TTempos_6
        Me.txtTempos7.Value = tempo.TTempos_7
        Me.txtTempos8.Value = tempo.TTempos_8
        Me.txtTempos9.Value = tempo.TTempos_9
        Me.txtTempos10.Value = tempo.TTempos_10
        Me.txtTempos11.Value = tempo.TTempos_11
        Me.txtTempos12.Value = tempo.TTempos_12
        Me.txtTempos13.Value = tempo.TTempos_13
        Me.txtTempos14.Value = tempo.TTempos_14
        Me.txtTempos15.Value = tempo.TTempos_15
        Me.txtTempos16.Value = tempo.TTempos_16
        Me.txtTempos17.Value = tempo.TTempos_17
        Me.txtTempos18.Value = tempo.TTempos_18
        Me.txtTempos19.Value = tempo.TTempos_19
        Me.txtTempos20.Value = tempo.TTempos_20
        Me.txtTempos21.Value = tempo.TTempos_21
        Me.txtTempos22.Value = tempo.TTempos_22
        Me.txtTempos23.Value = tempo.TTempos_23
        Me.txtTempos24.Value = tempo.TTempos_24
        ' Third header row, read from FI_1 through FI_24 in order.
        Me.txtFI1.Value = fi.FI_1
        Me.txtFI2.Value = fi.FI_2
        Me.txtFI3.Value = fi.FI_3
        Me.txtFI4.Value = fi.FI_4
        Me.txtFI5.Value = fi.FI_5
        Me.txtFI6.Value = fi.FI_6
        Me.txtFI7.Value = fi.FI_7
        Me.txtFI8.Value = fi.FI_8
        Me.txtFI9.Value = fi.FI_9
        Me.txtFI10.Value = fi.FI_10
        Me.txtFI11.Value = fi.FI_11
        Me.txtFI12.Value = fi.FI_12
        Me.txtFI13.Value = fi.FI_13
        Me.txtFI14.Value = fi.FI_14
        Me.txtFI15.Value = fi.FI_15
        Me.txtFI16.Value = fi.FI_16
        Me.txtFI17.Value = fi.FI_17
        Me.txtFI18.Value = fi.FI_18
        Me.txtFI19.Value = fi.FI_19
        Me.txtFI20.Value = fi.FI_20
        Me.txtFI21.Value = fi.FI_21
        Me.txtFI22.Value = fi.FI_22
        Me.txtFI23.Value = fi.FI_23
        Me.txtFI24.Value = fi.FI_24
        ' Fourth header row; txtFIFJn receives FJFI_n, so the control name and property name
        ' differ in letter order but match by number.
        Me.txtFIFJ1.Value = fjfi.FJFI_1
        Me.txtFIFJ2.Value = fjfi.FJFI_2
        Me.txtFIFJ3.Value = fjfi.FJFI_3
        Me.txtFIFJ4.Value = fjfi.FJFI_4
        Me.txtFIFJ5.Value = fjfi.FJFI_5
        Me.txtFIFJ6.Value = fjfi.FJFI_6
        Me.txtFIFJ7.Value = fjfi.FJFI_7
        Me.txtFIFJ8.Value = fjfi.FJFI_8
        Me.txtFIFJ9.Value = fjfi.FJFI_9
        Me.txtFIFJ10.Value = fjfi.FJFI_10
        Me.txtFIFJ11.Value = fjfi.FJFI_11
        Me.txtFIFJ12.Value = fjfi.FJFI_12
        Me.txtFIFJ13.Value = fjfi.FJFI_13
        Me.txtFIFJ14.Value = fjfi.FJFI_14
        Me.txtFIFJ15.Value = fjfi.FJFI_15
        Me.txtFIFJ16.Value = fjfi.FJFI_16
        Me.txtFIFJ17.Value = fjfi.FJFI_17
        Me.txtFIFJ18.Value = fjfi.FJFI_18
        Me.txtFIFJ19.Value = fjfi.FJFI_19
        Me.txtFIFJ20.Value = fjfi.FJFI_20
        Me.txtFIFJ21.Value = fjfi.FJFI_21
        Me.txtFIFJ22.Value = fjfi.FJFI_22
        Me.txtFIFJ23.Value = fjfi.FJFI_23
        Me.txtFIFJ24.Value = fjfi.FJFI_24
    End Sub

    ''' <summary>
    ''' Holds plain string values, one per numbered column of the FI header row;
    ''' SetCabecalhoDaTabela copies FI_n into txtFIn for n from 1 to 24.
    ''' </summary>
    Public Class FI
        Public Property FI_1 As String
        Public Property FI_2 As String
        Public Property FI_3 As String
        Public Property FI_4 As String
        Public Property FI_5 As String
        Public Property FI_6 As String
        Public Property FI_7 As String
        Public Property FI_8 As String
        Public Property FI_9 As String
        Public Property FI_10 As String
        Public Property FI_11 As String
        Public Property FI_12 As String
        Public Property FI_13 As String
        Public Property FI_14 As String
        Public Property FI_15 As String
        Public Property FI_16 As String
        Public Property FI_17 As String
        Public Property FI_18 As String
        Public Property FI_19 As String
        Public Property FI_20 As String
        Public Property FI_21 As String
        Public Property FI_22 As String
        Public Property FI_23 As String
        Public Property FI_24 As String
        Public Property FI_25 As String
        Public Property FI_26 As String
        Public Property FI_27 As String
        Public Property FI_28 As String
        Public Property FI_29 As String
        Public Property FI_30 As String
    End Class

#End Region

End Class
