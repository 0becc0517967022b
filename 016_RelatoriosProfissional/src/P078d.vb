' Builds two top-docked report panels, each pairing a navy caption with a black value bound to
' data fields, and defines the data classes whose properties those bindings read. Construtor
' carries the record's values as strings. Its read-only Valores* properties turn a grade string
' into the unit text printed beside the grade. Formula extends Construtor with a list of
' per-module records that starts empty. Each builder returns a new panel on every call and does
' not attach it to any section, so the caller must place it in the report.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P078d
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The caption starts at 0.21 cm and is 5.55 cm wide, so it ends at 5.76 cm, which is where the
    ''' value box begins. The value box is 7.54 cm wide and ends at 13.30 cm, inside the 13.6 cm
    ''' panel, so the two boxes sit side by side without overlapping.
    ''' </summary>
    Public Function BuildPnlComponenteCurricularClassificacao() As Panel
        Dim textBox82 As New Telerik.Reporting.TextBox()
        Dim textBox79 As New Telerik.Reporting.TextBox()
        Dim pnlComponenteCurricularClassificacao As New Telerik.Reporting.Panel()
        '
        'textBox82
        '
        textBox82.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(5.761867046356201R), Unit.Cm(0.05291666463017464R))
        textBox82.Name = "TextBox82"
        textBox82.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(7.538136959075928R), Unit.Cm(0.40000033378601074R))
        textBox82.Style.Color = System.Drawing.Color.Black
        textBox82.Style.Font.Bold = False
        textBox82.Style.Font.Size = Unit.Point(9.0R)
        ' The braces hold embedded expressions inside literal text. A grade of "15" prints as "15
        ' valores", and an empty grade prints as "  -- valores" through
        ' ValoresNotaComponenteCurricular.
        textBox82.Value = "{Fields.NotaComponenteCurricular}  {Fields.ValoresNotaComponenteCurricular}"
        '
        'textBox79
        '
        textBox79.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.21166665852069855R), Unit.Cm(0.05291666463017464R))
        textBox79.Name = "TextBox79"
        textBox79.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(5.550000190734863R), Unit.Cm(0.4000000059604645R))
        textBox79.Style.Color = System.Drawing.Color.Navy
        textBox79.Style.Font.Bold = False
        textBox79.Style.Font.Size = Unit.Point(8.0R)
        textBox79.Value = "Componente Curricular - Classificação em: "
        '
        'pnlComponenteCurricularClassificacao
        '
        pnlComponenteCurricularClassificacao.Docking = Telerik.Reporting.DockingStyle.Top
        pnlComponenteCurricularClassificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox82, textBox79})
        ' With Top docking, the panel's vertical place follows the docking order. The offsets 0.75
        ' cm here and 1.45 cm in the other builder differ by exactly the 0.7 cm panel height, so
        ' the panels stack one under the other.
        pnlComponenteCurricularClassificacao.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(0.7527164220809937R))
        pnlComponenteCurricularClassificacao.Name = "pnlComponenteCurricularClassificacao"
        pnlComponenteCurricularClassificacao.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(13.600000381469727R), Unit.Cm(0.699999988079071R))
        pnlComponenteCurricularClassificacao.Style.Font.Size = Unit.Point(8.0R)
        pnlComponenteCurricularClassificacao.Style.Visible = True
        Return pnlComponenteCurricularClassificacao
    End Function

    ''' <summary>
    ''' Same layout as the classification panel, but the caption is widened to 7 cm, which pushes
    ''' the value box to start at 7.21 cm. The value box still ends at 13.30 cm (7.21 + 6.09).
    ''' </summary>
    Public Function BuildPnlComponenteCurricularSemEFClassificacao() As Panel
        Dim textBox86 As New Telerik.Reporting.TextBox()
        Dim textBox80 As New Telerik.Reporting.TextBox()
        Dim pnlComponenteCurricularSemEFClassificacao As New Telerik.Reporting.Panel()
        '
        'textBox86
        '
        textBox86.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(7.211866855621338R), Unit.Cm(0R))
        textBox86.Name = "TextBox86"
        textBox86.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(6.088137149810791R), Unit.Cm(0.40000033378601074R))
        textBox86.Style.Color = System.Drawing.Color.Black
        textBox86.Style.Font.Bold = False
        textBox86.Style.Font.Size = Unit.Point(9.0R)
        ' A leading "=" makes the whole value a single expression, so the field prints on its own
        ' with no "valores" suffix.
        textBox86.Value = "= Fields.NotaMCDDecLei139"
        '
        'textBox80
        '
        textBox80.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0.21166665852069855R), Unit.Cm(0R))
        textBox80.Name = "TextBox80"
        textBox80.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(7R), Unit.Cm(0.4000000059604645R))
        textBox80.Style.Color = System.Drawing.Color.Navy
        textBox80.Style.Font.Bold = False
        textBox80.Style.Font.Size = Unit.Point(8.0R)
        textBox80.Value = "Componente Curricular (S/ Ed. Física) - Classificação:"
        '
        'pnlComponenteCurricularSemEFClassificacao
        '
        pnlComponenteCurricularSemEFClassificacao.Docking = Telerik.Reporting.DockingStyle.Top
        pnlComponenteCurricularSemEFClassificacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox86, textBox80})
        pnlComponenteCurricularSemEFClassificacao.Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0R), Unit.Cm(1.45271635055542R))
        pnlComponenteCurricularSemEFClassificacao.Name = "pnlComponenteCurricularSemEFClassificacao"
        pnlComponenteCurricularSemEFClassificacao.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(13.600000381469727R), Unit.Cm(0.699999988079071R))
        pnlComponenteCurricularSemEFClassificacao.Style.Font.Size = Unit.Point(8.0R)
        pnlComponenteCurricularSemEFClassificacao.Style.Visible = True
        Return pnlComponenteCurricularSemEFClassificacao
    End Function

    ''' <summary>
    ''' Flat data record whose property names match the Fields references used in the report
    ''' bindings. Every grade is held as a string, so blank and missing grades stay distinguishable
    ''' from zero.
    ''' </summary>
    Public Class Construtor

        Public Property MostraLicenciamento As Boolean
        Public Property Empresa As String
        Public Property EscolaLicenciada As String

        Public Property IDRelatorio As String

        Public Property Disciplina7 As String
        Public Property Disciplina8 As String
        Public Property Disciplina9 As String
        Public Property Disciplina10 As String
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String

        Public Property NF_Disc7 As String
        Public Property NF_Disc8 As String
        Public Property NF_Disc9 As String
        Public Property NF_Disc10 As String
        Public Property NF_Disc11 As String
        Public Property NF_Disc12 As String

        ' Relativo ao Registo Anual de Classificações (3 secção)
        Public Property NotaPAP As String
        Public ReadOnly Property ValoresNotaPAP As String
            Get
                ' Nothing and an empty string (zero characters) both give "-- valores", while any
                ' other text gives "valores". A whitespace-only string such as " " has one
                ' character, so it still gets "valores".
                Return If(NotaPAP Is Nothing, "-- valores", If(NotaPAP.Count = 0, "-- valores", "valores"))
            End Get
        End Property
        Public Property NomePAP As String
        Public Property NotaFCT As String
        ''' <summary>
        ''' Uses the same rule as ValoresNotaPAP, applied to NotaFCT.
        ''' </summary>
        Public ReadOnly Property ValoresNotaFCT As String
            Get
                Return If(NotaFCT Is Nothing, "-- valores", If(NotaFCT.Count = 0, "-- valores", "valores"))
            End Get
        End Property

        Public Property HorasFCT As String
        Public Property h_horasFCT As String

        Public Property DataTransferencia As String
        Public Property EscolaTransferencia As String
        Public Property DataConclusaoCurso As String
        Public Property NotaComponenteCurricular As String
        Public Property NotaMCDDecLei139 As String
        Public Property NotaFinalCursoDecLei139 As String
        ''' <summary>
        ''' True only when NotaFinalCursoDecLei139 holds a non-blank character. Unlike the Valores*
        ''' rules, whitespace-only text counts as absent here.
        ''' </summary>
        Public ReadOnly Property MostraSemEducFisica As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(NotaFinalCursoDecLei139)
            End Get
        End Property
        ''' <summary>
        ''' Feeds the suffix in the classification panel's value box, using the same Nothing/empty
        ''' rule as ValoresNotaPAP.
        ''' </summary>
        Public ReadOnly Property ValoresNotaComponenteCurricular As String
            Get
                Return If(NotaComponenteCurricular Is Nothing, "-- valores", If(NotaComponenteCurricular.Count = 0, "-- valores", "valores"))
            End Get
        End Property

        Public Property NotaFinalCurso As String
        Public ReadOnly Property ValoresNotaFinalCurso As String
            Get
                ' Uses the same Nothing/empty rule, applied to NotaFinalCurso.
                Return If(NotaFinalCurso Is Nothing, "-- valores", If(NotaFinalCurso.Count = 0, "-- valores", "valores"))
            End Get
        End Property
        Public Property DataDiploma As String
        Public Property CargoDireccao As String

        Public Property DataMatricula As String
        Public Property DataRenovacaoMatr1 As String
        Public Property DataRenovacaoMatr2 As String
        Public Property Observacoes As String
    End Class

    Partial Public Class Formula
        Inherits Construtor
        Public Sub New()
            ' The list is created here so callers can add records right away without checking for
            ' Nothing.
            RegistosIndividuaisPercursoEscolar = New List(Of RegistoIndividualPercursoEscolar)()
        End Sub
        Public Property RegistosIndividuaisPercursoEscolar As List(Of RegistoIndividualPercursoEscolar)
        Partial Public Class RegistoIndividualPercursoEscolar
            Public Property NumModulo_Disc1 As String
            Public Property NumModulo_Disc2 As String
            Public Property NumModulo_Disc3 As String
            Public Property NumModulo_Disc4 As String
            Public Property NumModulo_Disc5 As String
            Public Property NumModulo_Disc6 As String
            Public Property ClassificacaoModulo_Disc1 As Double
        End Class

    End Class


End Class
