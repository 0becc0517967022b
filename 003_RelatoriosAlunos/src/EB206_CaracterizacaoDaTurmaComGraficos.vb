' Builds a Telerik report that characterizes a school class, with a header and repeated tables.
' The constructor fills shared report data and the header text boxes from a Construtor.
' setToSubTabelaCaracterizacaoDaTurma then adds one group per table, whose header section holds a
' subreport built from that table. AtivarModoComVariasTurmas can dock an extra panel in the report
' header that lists several classes. Both methods change the report's Items and Groups, so they
' run on an already constructed instance.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB206_CaracterizacaoDaTurmaComGraficos

    Public Sub New(ByVal dados As Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The three header values are copied from dados, so passing Nothing here raises a
        ' NullReferenceException.
        txtAnoLetivoTurma.Value = dados.AnoLetivoTurma
        txtNomeTurma.Value = dados.NomeTurma
        txtIDRelatorio.Value = dados.IDRelatorio

    End Sub

    Public Sub setToSubTabelaCaracterizacaoDaTurma(ByVal dados As List(Of Subreport_TabelaCaracterizacaoDaTurma.Tabela))
        ' Each table in the list becomes its own group, in list order, and an empty list adds
        ' nothing.
        For Each tab As Subreport_TabelaCaracterizacaoDaTurma.Tabela In dados
            Dim subreportCaracterizacaoTurma As New Subreport_TabelaCaracterizacaoDaTurma
            Dim subReportTabela As New SubReport
            subreportCaracterizacaoTurma.setToReport(tab)
            Utils.SetSubReport(subReportTabela, subreportCaracterizacaoTurma)

            Dim group As New Telerik.Reporting.Group
            Dim groupheaders As New Telerik.Reporting.GroupHeaderSection
            ' The GUID suffix gives every section a distinct name, because this loop adds several
            ' sections to the same report.
            groupheaders.Name = "groupHeaderSection" + Guid.NewGuid.ToString
            groupheaders.Items.Add(subReportTabela)
            group.GroupHeader = groupheaders
            ' The section is added to the report's items and is also set as the group's header,
            ' which ties the subreport to that group.
            Me.Items.Add(groupheaders)
            Me.Groups.Add(group)
        Next
    End Sub

    Public Sub AtivarModoComVariasTurmas(ByVal turmas As String)
        'Caso o relatorio seja para comparacao de multiplas turmas
        Dim varNome As New TextBox With {.Docking = DockingStyle.Left, .Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0), Unit.Cm(0)), .Name = "TextBox1", .Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(4.200000190734864R), Unit.Cm(0.49989962577819824R))}
        varNome.Style.Color = System.Drawing.Color.DimGray
        varNome.Style.Font.Bold = True
        varNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        varNome.Style.Font.Size = New Unit(8, Telerik.Reporting.Drawing.UnitType.Point)
        varNome.Value = "Turmas incluídas no relatório:"

        ' Fill docking lets this box take whatever width the 4.2 cm left-docked label leaves in
        ' the 19 cm panel.
        Dim varVariasTurmas As New Telerik.Reporting.TextBox With {.Docking = DockingStyle.Fill, .Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(4.200000190734864R), Unit.Cm(0)), .Name = "txtVariasTurmas", .Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(14.199799537658691R), Unit.Cm(0.49989962577819824R))}
        varVariasTurmas.Style.Color = System.Drawing.Color.DimGray
        varVariasTurmas.Style.Font.Bold = False
        varVariasTurmas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        varVariasTurmas.Style.Font.Size = New Unit(8, Telerik.Reporting.Drawing.UnitType.Point)
        varVariasTurmas.Value = turmas

        ' Bottom docking places the class list at the foot of the existing report header.
        Dim panelTurmas As New Panel With {.Docking = DockingStyle.Bottom, .Location = New Telerik.Reporting.Drawing.PointU(Unit.Cm(0), Unit.Cm(3.800100326538086R)), .Name = "PanelTurmas", .Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(18.99989891052246R), Unit.Cm(0.49989962577819824R))}
        panelTurmas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {varNome, varVariasTurmas})
        Me.ReportHeaderSection1.Items.Add(panelTurmas)
    End Sub

    ''' <summary>
    ''' Carries the three strings that the constructor writes into the header text boxes.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivoTurma As String
        Public Property NomeTurma As String
    End Class

End Class
End Namespace
