' Builds a weekly timetable subreport at run time with Telerik Reporting from rows that pair a
' time range with one subject per weekday. SetToReport first resizes the columns according to
' whether Saturday is shown. It then turns each row into per-day cells and derives an hour window
' from the earliest and latest hours, padded by one hour on each side. Next it writes one label
' per hour, fills every day panel with half-hour guide boxes, and finally places a bordered box
' for each non-blank subject. All vertical geometry uses one centimetres-per-hour scale, so
' labels, guides and subject boxes line up, and overlapping subjects on a day share its width side
' by side.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing
Imports System.Linq

Partial Public Class SubHorario
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Vertical scale: one hour is 1 cm, and every label height, guide offset, cell position and
    ''' cell height is derived from it.
    ''' </summary>
    Private Property _alturaCentimetrosCorrespondenteUmaHora As Double = 1 'cm
    ''' <summary>
    ''' Computed once when the report is constructed, so it stays half of the initial hour height
    ''' even if that is changed later.
    ''' </summary>
    Private Property _alturaCentimetrosCorrespondenteMeiaHora As Double = _alturaCentimetrosCorrespondenteUmaHora / 2
    ''' <summary>
    ''' In points, applied to the hour labels and half-hour guides.
    ''' </summary>
    Private Property _borderWidth As Double = 0.25
    ''' <summary>
    ''' Horizontal inset in cm kept free at each side of a day panel; GetMaxWidthOfContainer
    ''' subtracts both margins and GetLocation offsets x by the left one.
    ''' </summary>
    Private Property _cellRightMargin As Double = 0.08 ' cm
    Private Property _cellLeftMargin As Double = _cellRightMargin

    Public Sub New()
        ' Esta chamada é exigida pelo Concepteur de Relatórios do Telerik.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent(). 
    End Sub

    ''' <summary>
    ''' Each row yields six cells, Monday to Saturday, all sharing the row's Horas text; Saturday
    ''' cells are built even when the Saturday column is hidden.
    ''' </summary>
    Public Sub SetToReport(tipoRelatorio As Tipo, horario As List(Of DiaHorario))
        SetVisibilityAndSize(tipoRelatorio)
        ' Columns are resized before this check, so a null or empty list still adjusts widths but
        ' draws no grid.
        If horario Is Nothing OrElse Not horario.Any Then Return

        Dim celulasHorario As List(Of CelulaHorario) = _
                (From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Monday, x.Disciplina_2feira)) _
                .Concat(From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Tuesday, x.Disciplina_3feira)) _
                .Concat(From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Wednesday, x.Disciplina_4feira)) _
                .Concat(From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Thursday, x.Disciplina_5feira)) _
                .Concat(From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Friday, x.Disciplina_6feira)) _
                .Concat(From x In horario Select New CelulaHorario(x.Horas, DayOfWeek.Saturday, x.Disciplina_Sabado)) _
                .ToList()


        ' Only the whole-hour part is taken, and cells with blank subjects count too. For rows
        ' "08:00 - 09:30" and "14:00 - 16:00" the hours are 8, 9, 14 and 16.
        Dim allHours = (From x In celulasHorario Select x.HoraInicio.Hours).Concat(From x In celulasHorario Select x.HoraFim.Hours)
        ' The window is padded by one hour on each side; for the example above, minHour is 7 and
        ' maxHour is 17.
        Dim minHour As Integer = allHours.Min() - 1
        Dim maxHour As Integer = allHours.Max() + 1

        ' One centimetre per labelled hour, inclusive of both ends: (17 - 7 + 1) * 1 = 11 cm for
        ' the example.
        Dim altura As Double = (maxHour - minHour + 1) * _alturaCentimetrosCorrespondenteUmaHora
        Dim columnsPanels As List(Of Panel) = {pnlContentSegunda, pnlContentTerca, pnlContentQuarta, pnlContentQuinta, pnlContentSexta, pnlContentSabado}.ToList()

        ' Labels, guides and cells all take the same minHour, so the hour rows and the cell
        ' positions share one origin.
        SetHours(minHour, maxHour)
        MakeAllColumnPanelsSameHeightAndAddHalfHours(columnsPanels, altura, minHour, maxHour)
        SetHorario(celulasHorario, minHour)
    End Sub

    Private Sub SetVisibilityAndSize(tipoRelatorio As Tipo)
        ' Only ComSabado shows Saturday; any other value hides it.
        Dim hasSabado As Boolean = tipoRelatorio = Tipo.ComSabado

        Me.txtSabado.Visible = hasSabado
        Me.pnlContentSabado.Visible = hasSabado

        ' The hidden Saturday width is split equally among the five weekday headers and panels,
        ' e.g. a 3 cm Saturday column gives each weekday 0.6 cm more.
        If hasSabado = False Then
            Dim w As Unit = txtSabado.Width.Divide(5)
            txtSegunda.Width += w
            pnlContentSegunda.Width += w
            txtTerca.Width += w
            pnlContentTerca.Width += w
            txtQuarta.Width += w
            pnlContentQuarta.Width += w
            txtQuinta.Width += w
            pnlContentQuinta.Width += w
            txtSexta.Width += w
            pnlContentSexta.Width += w
        End If
    End Sub

    Private Sub SetHours(minHour As Integer, maxHour As Integer)
        ' One label per hour from minHour to maxHour inclusive, which matches the column height
        ' computed in SetToReport.
        For i As Integer = minHour To maxHour
            Dim txt As TextBox = New TextBox()
            txt.Size = New SizeU(Unit.Cm(0), Unit.Cm(_alturaCentimetrosCorrespondenteUmaHora))
            With txt.Style
                .BorderColor.Default = Color.Silver
                .BorderWidth.Default = Unit.Point(_borderWidth)
                .BorderStyle.Right = BorderType.Solid
                ' The first label has no top border, so the column starts without a rule.
                If i > minHour Then
                    .BorderStyle.Top = BorderType.Solid
                End If
            End With

            Dim ts As TimeSpan = New TimeSpan(i, 0, 0)
            Dim hour As Integer = ts.Hours
            With txt.Style
                .Font.Size = Unit.Point(8)
                .TextAlign = HorizontalAlign.Center
                .VerticalAlign = VerticalAlign.Middle
            End With
            txt.Docking = DockingStyle.Top
            ' Zero-pads single-digit hours, so 8 becomes "08:00" and 14 stays "14:00".
            txt.Value = String.Format("{0}{1}:00", If(hour > 9, "", "0"), hour)
            pnlHoras.Items.Add(txt)
        Next
    End Sub

    Private Sub SetHalfHours(pnl As Panel, minHour As Integer, maxHour As Integer)
        ' The panel's numeric width is used directly as centimetres.
        Dim w As Double = pnl.Width.Value
        For i As Integer = minHour To maxHour
            ' Each box sits half an hour below the previous one, starting at 0.
            Dim deslocamento As Double = (i - minHour) * _alturaCentimetrosCorrespondenteMeiaHora

            Dim txt As TextBox = New TextBox()
            txt.Size = New SizeU(Unit.Cm(w), Unit.Cm(_alturaCentimetrosCorrespondenteMeiaHora))
            txt.Location = New PointU(Unit.Cm(0), Unit.Cm(deslocamento))

            If i > minHour Then
                With txt.Style
                    .BorderColor.Top = Color.Silver
                    .BorderStyle.Top = BorderType.Solid
                    .BorderWidth.Top = Unit.Point(_borderWidth)
                End With
            End If

            pnl.Items.Add(txt)
        Next
    End Sub

    Private Sub MakeAllColumnPanelsSameHeightAndAddHalfHours(panels As List(Of Panel), sameHeight As Double, minHour As Integer, maxHour As Integer)
        For Each pnl As Panel In panels
            pnl.Height = New Unit(sameHeight, UnitType.Cm)
            ' The upper bound is chosen so that SetHalfHours makes 2 * (maxHour - minHour + 1)
            ' boxes. With minHour 7 and maxHour 17 it is 34 - 6 = 28, giving 22 boxes of 0.5 cm
            ' that end at 11 cm, the panel height.
            SetHalfHours(pnl, minHour, maxHour * 2 - (minHour - 1))
        Next
    End Sub

    Private Sub SetHorario(celulasHorario As List(Of CelulaHorario), minHour As Integer)
        ' Blank subjects are dropped here, so they reserve no width; the remaining cells are
        ' grouped per weekday.
        Dim divisoes = celulasHorario _
            .Where(Function(x) Not String.IsNullOrWhiteSpace(x.Disciplina)) _
            .GroupBy(Function(x) x.Dia) _
            .ToList()

        For Each divisao In divisoes
            Dim dia = divisao.Key
            Dim maxWidthOfContainer As Double = GetMaxWidthOfContainer(dia)
            Dim pnl As Panel = GetPanelContent(dia)
            For Each celula In divisao
                Dim index As Integer = 0
                ' Takes the whole chain of cells linked by overlaps with this one, without
                ' duplicates and ordered by start then end. The order sets each cell's slot from
                ' left to right.
                Dim celulas = (From x In GetCelulasIntersects(celula, divisao.ToList) Distinct Order By x.HoraInicio, x.HoraFim).ToList
                For Each sobreposta In celulas
                    Dim horaInicio As TimeSpan = sobreposta.HoraInicio
                    Dim hora As Integer = horaInicio.Hours
                    ' Start truncated to the whole hour by formatting "HH:00" and parsing it back,
                    ' e.g. 08:30 gives 08:00.
                    Dim horaInicioString As TimeSpan = TimeSpan.Parse(String.Format("{0}{1}:00", If(hora > 9, "", "0"), hora))
                    ' Overlapping cells split the width equally, e.g. 3.0 cm usable width and two
                    ' cells give 1.5 cm each.
                    Dim larguraPorCelula As Double = maxWidthOfContainer / celulas.Count
                    Dim locationCell As PointU = GetLocation(horaInicio, horaInicioString, minHour, hora, larguraPorCelula, index)
                    Dim size As SizeU = GetSize(sobreposta.HoraFim, horaInicio, larguraPorCelula)

                    CriaCelula(pnl, sobreposta.Disciplina, locationCell, size)

                    index += 1
                Next
            Next
        Next
    End Sub

    Private Function GetCelulasIntersects(source As CelulaHorario, lista As List(Of CelulaHorario), Optional listaToReturn As List(Of CelulaHorario) = Nothing, Optional tratados As List(Of CelulaHorario) = Nothing) As List(Of CelulaHorario)
        ' Matches the source itself plus every cell overlapping it in either direction. Because
        ' the source is in lista, q is never empty on the call from SetHorario.
        Dim q = lista.Where(Function(x) x Is source OrElse ContainsCelula(source, x) OrElse ContainsCelula(x, source)).ToList()
        If Not q.Any Then Return {source}.ToList
        If listaToReturn Is Nothing Then listaToReturn = New List(Of CelulaHorario)()
        ' Duplicates can accumulate across recursive calls; SetHorario removes them with Distinct,
        ' which compares references here.
        listaToReturn.AddRange(q)
        If tratados Is Nothing Then tratados = New List(Of CelulaHorario)()
        tratados.Add(source)
        ' The filter is evaluated lazily, so cells marked handled by deeper recursion are skipped.
        ' The result is every cell reachable through a chain of overlaps.
        For Each item In (From x In q Where Not tratados.Contains(x))
            GetCelulasIntersects(item, lista, listaToReturn, tratados)
        Next
        Return listaToReturn
    End Function

    Private Function ContainsCelula(celula1 As CelulaHorario, celula2 As CelulaHorario) As Boolean
        ' A start in [start2, end2) or an end in (start2, end2]; callers test both orders so
        ' containment is covered. Touching ranges such as 08:00-09:00 and 09:00-10:00 do not
        ' overlap.
        Return (celula1.HoraInicio >= celula2.HoraInicio AndAlso celula1.HoraInicio < celula2.HoraFim) _
                OrElse (celula1.HoraFim > celula2.HoraInicio AndAlso celula1.HoraFim <= celula2.HoraFim)
    End Function

    Private Function GetPanelContent(dia As DayOfWeek) As Panel
        Select Case dia
            Case DayOfWeek.Monday
                Return pnlContentSegunda
            Case DayOfWeek.Tuesday
                Return pnlContentTerca
            Case DayOfWeek.Wednesday
                Return pnlContentQuarta
            Case DayOfWeek.Thursday
                Return pnlContentQuinta
            Case DayOfWeek.Friday
                Return pnlContentSexta
            ' Sunday and any other day fall back to the Saturday panel.
            Case Else
                Return pnlContentSabado
        End Select
    End Function

    Private Function GetMaxWidthOfContainer(dia As DayOfWeek) As Double
        Return GetPanelContent(dia).Width.Value - (_cellLeftMargin + _cellRightMargin)
    End Function

    Private Function GetLocation(horaInicio As TimeSpan, horaInicioCelula As TimeSpan, minHour As Integer, hora As Integer, larguraPorCelula As Double, index As Integer) As PointU
        Dim indexOfhour As Integer = hora - minHour
        Dim deslocamentoHora As Double = (_alturaCentimetrosCorrespondenteUmaHora * indexOfhour)

        Dim x As Double = larguraPorCelula * index + _cellLeftMargin
        ' Whole hours since minHour plus the minutes past the hour, scaled to cm. With minHour 7,
        ' a start at 08:30 gives y = 1 + 30 / 60 = 1.5 cm.
        Dim y As Double = deslocamentoHora + (horaInicio.Subtract(horaInicioCelula).TotalMinutes * _alturaCentimetrosCorrespondenteUmaHora / 60)
        Return New PointU(Unit.Cm(x), Unit.Cm(y))
    End Function

    Private Function GetSize(horaFim As TimeSpan, horaInicio As TimeSpan, larguraPorCelula As Double) As SizeU
        ' Duration scaled to cm, e.g. 08:30 to 10:00 is 90 minutes, which gives 1.5 cm.
        Dim altura As Double = horaFim.Subtract(horaInicio).TotalMinutes * _alturaCentimetrosCorrespondenteUmaHora / 60
        Return New SizeU(Unit.Cm(larguraPorCelula), Unit.Cm(altura))
    End Function

    Private Sub CriaCelula(pnl As Panel, descricao As String, location As PointU, size As SizeU)
        Dim contentPnl As Panel = New Panel()
        contentPnl.Size = size
        contentPnl.Location = location
        With contentPnl.Style
            .BorderColor.Default = Color.Black
            .BorderWidth.Default = Unit.Point(0.5)
            .BorderStyle.Default = BorderType.Solid
        End With

        Dim pnlHeader As HtmlTextBox = New HtmlTextBox()
        With pnlHeader
            ' A 2 pt navy strip docked on the left edge of the cell box.
            .Size = New SizeU(Unit.Point(2), Unit.Cm(0))
            .Style.BackgroundColor = Color.Navy
            .Docking = DockingStyle.Left
        End With

        Dim txt As HtmlTextBox = New HtmlTextBox()
        txt.Docking = DockingStyle.Fill
        With txt.Style
            .Font.Size = Unit.Point(5.3)
            .TextAlign = HorizontalAlign.Left
            .VerticalAlign = VerticalAlign.Top
            .BackgroundColor = Color.Gainsboro
        End With
        ' The subject text goes into an HTML text box, so it is rendered as HTML-formatted
        ' content.
        txt.Value = descricao
        ' Growing and shrinking are off, so the box keeps the height computed from the duration.
        txt.CanGrow = False
        txt.CanShrink = False

        contentPnl.Items.AddRange({pnlHeader, txt})
        pnl.Items.Add(contentPnl)
    End Sub

    Public Enum Tipo
        ComSabado = 0
        SemSabado = 1
    End Enum

    Public Class DiaHorario
        ''' <summary>
        ''' Time range text such as "08:00 - 09:30", parsed by CelulaHorario.
        ''' </summary>
        Public Property Horas As String
        Public Property Disciplina_2feira As String
        Public Property Disciplina_3feira As String
        Public Property Disciplina_4feira As String
        Public Property Disciplina_5feira As String
        Public Property Disciplina_6feira As String
        Public Property Disciplina_Sabado As String

        Public Property Sala_2feira As String
        Public Property Sala_3feira As String
        Public Property Sala_4feira As String
        Public Property Sala_5feira As String
        Public Property Sala_6feira As String
        Public Property Sala_Sabado As String
    End Class

    Public Class CelulaHorario
        Public Property Horas As String
        Public Property Dia As DayOfWeek
        Public Property Disciplina As String

        Public ReadOnly Property HoraInicio() As TimeSpan
            Get
                ' Text before the first "-", trimmed, e.g. "08:00 - 09:30" gives 08:00. Parse
                ' throws on text that is not a time, and a Horas text without "-" gives the same
                ' value for start and end. The value is recomputed on every read.
                Dim pTime As String = Horas.Split("-"c).FirstOrDefault
                pTime = Trim(pTime)
                Return TimeSpan.Parse(pTime)
            End Get
        End Property

        Public ReadOnly Property HoraFim() As TimeSpan
            Get
                ' Text after the last "-", trimmed, so "08:00 - 09:30" gives 09:30.
                Dim pTime As String = Horas.Split("-"c).LastOrDefault
                pTime = Trim(pTime)
                Return TimeSpan.Parse(pTime)
            End Get
        End Property

        Public Sub New(horas As String, dia As DayOfWeek, disciplina As String)
            Me.Horas = horas
            Me.Dia = dia
            Me.Disciplina = disciplina
        End Sub
    End Class
End Class
