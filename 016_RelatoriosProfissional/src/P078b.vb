' Builds a Telerik report whose data comes from one Formula object, filled from a Construtor data
' holder, plus a list of individual school-record rows. The constructor sets up the designer
' controls and, depending on a flag, inserts two classification panels into Panel8 and enlarges
' Panel5 to fit them. It then copies the holder's values into a new Formula kept in Source.
' Callers then append rows through AddRow, AddRows or AddSource, which all feed the same
' RegistosIndividuaisPercursoEscolar list, and call SetToReport to bind Source as the report's
' DataSource.
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core

Partial Public Class P078b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Designer-created layout controls, declared WithEvents so handlers can attach to them.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Container that receives the two classification panels built at run time in the constructor.
    ''' </summary>
    Friend WithEvents Panel8 As Telerik.Reporting.Panel

#Region "Construtores"

    Partial Public Class Construtor

        ''' <summary>
        ''' Values set by the caller and copied one by one into the report's Formula by the
        ''' constructor.
        ''' </summary>
        Public Property MostraLicenciamento As Boolean
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property IDRelatorio As String

        'Painel Componentes Curriculares
        Public Property Disciplina7 As String
        Public Property Disciplina8 As String
        Public Property Disciplina9 As String

    End Class

#End Region

    Public Sub New(dados As Construtor, anoLetivoParaPortaria235 As Boolean)

        InitializeComponent()

        ' ************************************************************************************************************************
        Utils.SetDadosComuns(Me)

        ' The two classification panels are added only when the flag is False. When it is True,
        ' Panel8 gets no extra panels and Panel5 keeps its designed height.
        If Not anoLetivoParaPortaria235 Then
            Dim pnlCompCurricularClassificacao = BuildPnlComponenteCurricularClassificacao()
            Dim pnlCompCurricularSemEFClassificacao = BuildPnlComponenteCurricularSemEFClassificacao()
            Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {pnlCompCurricularClassificacao, pnlCompCurricularSemEFClassificacao})
            ' Each built panel is 0.7 cm tall, so the combined height is about 1.4.
            Dim _height As Single = pnlCompCurricularClassificacao.Height.Value + pnlCompCurricularSemEFClassificacao.Height.Value
            ' The sum is added to Panel5 as a bare number in Panel5's own unit type, less 0.13.
            ' With Panel5 measured in cm, a height H becomes H + 1.27.
            Panel5.Height = New Telerik.Reporting.Drawing.Unit(Panel5.Height.Value + _height - 0.13, Panel5.Height.Type)
        End If
        ' ************************************************************************************************************************

        ' USA DataSource COMO formula que foi um construtor
        Dim _source = New Formula
        ' Copies the holder into a fresh Formula. Properties not assigned here keep whatever the
        ' Formula constructor gives them.
        _source.Observacoes = dados.Observacoes
        _source.CargoDireccao = dados.CargoDireccao
        _source.DataConclusaoCurso = dados.DataConclusaoCurso
        _source.DataDiploma = dados.DataDiploma
        _source.DataTransferencia = dados.DataTransferencia
        _source.Disciplina7 = dados.Disciplina7
        _source.Disciplina8 = dados.Disciplina8
        _source.Disciplina9 = dados.Disciplina9
        _source.Disciplina10 = dados.Disciplina10
        _source.Disciplina11 = dados.Disciplina11
        _source.Disciplina12 = dados.Disciplina12
        _source.Empresa = dados.Empresa
        _source.EscolaLicenciada = dados.EscolaLicenciada
        _source.EscolaTransferencia = dados.EscolaTransferencia
        _source.h_horasFCT = dados.h_horasFCT
        _source.HorasFCT = dados.HorasFCT
        _source.IDRelatorio = dados.IDRelatorio
        _source.MostraLicenciamento = dados.MostraLicenciamento
        _source.NF_Disc7 = dados.NF_Disc7
        _source.NF_Disc8 = dados.NF_Disc8
        _source.NF_Disc9 = dados.NF_Disc9
        _source.NF_Disc10 = dados.NF_Disc10
        _source.NF_Disc11 = dados.NF_Disc11
        _source.NF_Disc12 = dados.NF_Disc12
        _source.NomePAP = dados.NomePAP
        _source.NotaComponenteCurricular = dados.NotaComponenteCurricular
        _source.NotaFCT = dados.NotaFCT
        _source.NotaFinalCurso = dados.NotaFinalCurso
        _source.NotaPAP = dados.NotaPAP
        _source.NotaMCDDecLei139 = dados.NotaMCDDecLei139
        _source.NotaFinalCursoDecLei139 = dados.NotaFinalCursoDecLei139
        _source.DataMatricula = dados.DataMatricula
        _source.DataRenovacaoMatr1 = dados.DataRenovacaoMatr1
        _source.DataRenovacaoMatr2 = dados.DataRenovacaoMatr2

        ' ************************************************************************************************************************

        Me.Source = _source

    End Sub

#Region "Datasource"

    ''' <summary>
    ''' Formula para relatório
    ''' </summary>
    Public Property Source As New Formula

    ''' <summary>
    ''' Appends to the list inside the Formula currently held in Source. That is the one the
    ''' constructor built, so rows travel with the values copied there.
    ''' </summary>
    Public Sub AddRow(item As Formula.RegistoIndividualPercursoEscolar)
        Me.Source.RegistosIndividuaisPercursoEscolar.Add(item)
    End Sub

    ''' <summary>
    ''' Adds the items in enumeration order to the same list AddRow uses.
    ''' </summary>
    Public Sub AddRows(items As IEnumerable(Of Formula.RegistoIndividualPercursoEscolar))
        Me.Source.RegistosIndividuaisPercursoEscolar.AddRange(items)
    End Sub

    ''' <summary>
    ''' Converts the table's rows to typed records with the imported ToTypedList extension and
    ''' appends them through AddRows. An empty table adds nothing.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        Me.AddRows(source.ToTypedList(Of Formula.RegistoIndividualPercursoEscolar))
    End Sub

    ''' <summary>
    ''' Binds the report to the Source object itself rather than to a copy. Call it after
    ''' construction, because the constructor replaces Source, and normally after all rows are
    ''' added.
    ''' </summary>
    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub

#End Region

#Region "Métodos auxiliares"

    ''' <summary>
    ''' Returns an empty string only for exactly zero, so unset grades print blank. Other values use
    ''' Double.ToString under the current culture, so 14.5 prints as "14.5" or "14,5" depending on
    ''' the culture.
    ''' </summary>
    Public Shared Function GetValue(val As Double) As String
        If val = 0 Then
            Return ""
        Else
            Return val.ToString()
        End If
    End Function

#End Region

#Region "Métodos Construtores de Paineis"

    ''' <summary>
    ''' Builds a 13.6 x 0.7 cm panel with a navy caption on the left and a black value box beside
    ''' it.
    ''' </summary>
    Public Function BuildPnlComponenteCurricularClassificacao() As Telerik.Reporting.Panel
        Dim TextBox82 As New Telerik.Reporting.TextBox()
        ' The value box starts at 5.76 cm, right where the 5.55 cm caption (from 0.21 cm) ends.
        TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.761867046356201R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        TextBox82.Name = "TextBox82"
        TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.538136959075928R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        TextBox82.Style.Color = System.Drawing.Color.Black
        TextBox82.Style.Font.Bold = False
        TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        ' Embedded expressions render both fields of the bound item on one line, separated by two
        ' spaces.
        TextBox82.Value = "{Fields.NotaComponenteCurricular}  {Fields.ValoresNotaComponenteCurricular}"

        Dim TextBox79 As New Telerik.Reporting.TextBox()
        TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        TextBox79.Name = "TextBox79"
        TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.550000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox79.Style.Color = System.Drawing.Color.Navy
        TextBox79.Style.Font.Bold = False
        TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox79.Value = "Componente Curricular - Classificação em: "

        Dim ret As New Telerik.Reporting.Panel()
        ' Top docking makes the panel stretch across Panel8 and stack with the other docked panel.
        ret.Docking = Telerik.Reporting.DockingStyle.Top
        ret.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox82, TextBox79})
        ' Placed at 0.75 cm. The second panel is placed at 1.45 cm, exactly one 0.7 cm panel
        ' height below.
        ret.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7527164220809937R))
        ret.Name = "pnlComponenteCurricularClassificacao"
        ret.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        ret.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ret.Style.Visible = True
        Return ret
    End Function

    ''' <summary>
    ''' Builds the second 13.6 x 0.7 cm classification panel, with the same structure as the first
    ''' but a wider caption.
    ''' </summary>
    Public Function BuildPnlComponenteCurricularSemEFClassificacao() As Telerik.Reporting.Panel
        Dim TextBox86 As New Telerik.Reporting.TextBox()
        ' The value box starts at 7.21 cm because the caption here is 7 cm wide, starting at 0.21
        ' cm.
        TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.211866855621338R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        TextBox86.Name = "TextBox86"
        TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.088137149810791R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        TextBox86.Style.Color = System.Drawing.Color.Black
        TextBox86.Style.Font.Bold = False
        TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        ' Uses an expression rather than embedded text, so the box shows only the NotaMCDDecLei139
        ' field of the bound item.
        TextBox86.Value = "= Fields.NotaMCDDecLei139"

        Dim TextBox80 As New Telerik.Reporting.TextBox()
        TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        TextBox80.Name = "TextBox80"
        TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        TextBox80.Style.Color = System.Drawing.Color.Navy
        TextBox80.Style.Font.Bold = False
        TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox80.Value = "Componente Curricular (S/ Ed. Física) - Classificação:"

        Dim ret As New Telerik.Reporting.Panel()
        ret.Docking = Telerik.Reporting.DockingStyle.Top
        ret.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox86, TextBox80})
        ' Its offset of 1.45 cm equals the first panel's 0.75 cm plus that panel's 0.7 cm height.
        ret.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.45271635055542R))
        ret.Name = "pnlComponenteCurricularSemEFClassificacao"
        ret.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        ret.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        ' Visibility is fixed to True here. Whether the panel exists at all is decided by the
        ' constructor flag.
        ret.Style.Visible = True
        Return ret
    End Function

#End Region

End Class
