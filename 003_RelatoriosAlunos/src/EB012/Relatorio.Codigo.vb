' Builds a student report whose orientation picks which identification group is shown. In
' landscape it also centres the central logo and attaches a landscape subreport. The constructor
' must run before SetToReport, which binds the list of Formula items and reads the orientation the
' constructor set. MyPageNumber counts pages per group using two fields shared with
' ResetPageNumbering and NextPageNumber. It relies on being called once per page, in page order.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.EB012
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(cargoServicosAdministrativos As String, landscape As Boolean, Optional idRelatorio As String = "EB012")
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtCargoAdministrativo.Value = cargoServicosAdministrativos
        txtIdRelatorio.Value = idRelatorio
        PageSettings.Landscape = landscape
        ' Exactly one of the two identification groups is visible, matching the orientation.
        grpIdentAlunoLandscape.Visible = landscape
        grpIdentAlunoPortrait.Visible = Not landscape

        If landscape Then
            ' The landscape page width is taken as 29.7 cm, and the margins are subtracted from it
            ' to get the printable width.
            Dim larguraPagella As Unit = New Unit(29.7, UnitType.Cm)
            Dim larguraPrint As Unit = larguraPagella - PageSettings.Margins.Left - PageSettings.Margins.Right
            ' Centres the logo while keeping its Y position. With 1 cm margins and a 3 cm logo,
            ' 27.7 / 2 - 1.5 = 12.35 cm from the left.
            Dim margemLogo As Unit = larguraPrint / 2 - pbLogoCentral.Width / 2
            pbLogoCentral.Location = New PointU(margemLogo, pbLogoCentral.Location.Y)
        End If
    End Sub

    Public Sub SetToReport(item As List(Of Formula))
        DataSource = item
        ' Only landscape reports get a new subreport source here.
        If PageSettings.Landscape Then
            Dim ep = New SubEB012_Landscape()
            Dim ep1 = New InstanceReportSource()
            ep1.ReportDocument = ep
            SubReport1.ReportSource = ep1
        End If
    End Sub

    Public Shared Function TemTurma(source As String) As Boolean
        ' Null, empty or "--" all mean no class, so "--" gives False.
        Return (Not (String.IsNullOrEmpty(source) OrElse source = "--"))
    End Function

#Region "TextBox Mensagens Institucionais"

    ''' <summary> Get my page number on the report. </summary>
    ''' <param name="lastGroupOnPage">Value returned from =LastGroupOnPage()</param>
    ''' <param name="reportPageNumber">Value returned from =PageNumber</param>
    ''' <returns>Current page number</returns>
    Public Function MyPageNumber(ByVal lastGroupOnPage As String, ByVal reportPageNumber As Integer) As Integer
        If lastGroupOnPage Is Nothing Then
            ' Without a group name, the counter is returned unchanged.
            Return currentPageNumber
        Else
            ' Increment page numbers as necessary
            If currentGroup <> lastGroupOnPage OrElse reportPageNumber = 1 Then
                ' A new group or the first report page restarts the count at 1. Otherwise it
                ' grows, so two pages of group A followed by one page of B give 1, 2, 1.
                ResetPageNumbering(lastGroupOnPage)
            Else
                NextPageNumber()
            End If

            Return currentPageNumber
        End If
    End Function

    ''' <summary> Reset page numbers.  </summary>
    ''' <param name="lastGroupOnPage">Value returned from =LastGroupOnPage()</param>
    Private Sub ResetPageNumbering(ByVal lastGroupOnPage As String)
        currentPageNumber = 1
        currentGroup = lastGroupOnPage
    End Sub

    ''' <summary> Increment page number. </summary>
    Private Sub NextPageNumber()
        currentPageNumber += 1
    End Sub

    ' Keep track of last group seen


#End Region
End Class
End Namespace
