Imports Relatorios.Common
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Checks how SubHorario.SetToReport turns timetable rows into cells. Each row's hour range sets a
''' cell's top and height in its day column, at one centimetre per hour, and each filled day
''' property puts a cell in that day's panel. Celulas reduces a column to comparable tuples. The
''' three cases cover placement with Saturday hidden, overlapping lessons sharing the width, and
''' hour text that cannot be read.
''' </summary>
Public Class SubHorarioTests

    ''' <summary>Lesson cells of a day column: text, left and top (cm), height (cm).</summary>
    Private Shared Function Celulas(pnl As Panel) As List(Of Tuple(Of String, Double, Double, Double))
        ' Only direct child panels count, and Single throws unless a cell holds exactly one
        ' Fill-docked HtmlTextBox. Rounding to three places hides unit-conversion noise, and
        ' Distinct merges two identical cells into one.
        Return pnl.Items.OfType(Of Panel)().
            Select(Function(p) Tuple.Create(p.Items.OfType(Of HtmlTextBox)().Single(Function(t) t.Docking = DockingStyle.Fill).Value,
                                            Math.Round(p.Left.To(UnitType.Cm).Value, 3), Math.Round(p.Top.To(UnitType.Cm).Value, 3), Math.Round(p.Height.To(UnitType.Cm).Value, 3))).
            Distinct().ToList()
    End Function

    <Fact>
    Public Sub SetToReport_PlacesEachLessonByDayAndHour()
        Dim rpt As New SubHorario()
        ' Português at 08:00-09:30 gets top 8 - 7 = 1.0 cm and height 1.5 cm; Inglês at
        ' 10:15-11:00 gets top 3.25 cm and height 0.75 cm.
        rpt.SetToReport(SubHorario.Tipo.SemSabado, New List(Of SubHorario.DiaHorario) From {
            New SubHorario.DiaHorario With {.Horas = "08:00 - 09:30", .Disciplina_2feira = "Português", .Disciplina_4feira = "Matemática"},
            New SubHorario.DiaHorario With {.Horas = "10:15 - 11:00", .Disciplina_2feira = "Inglês"}})

        ' First hour row is 07:00 (one spare hour), one cm per hour; the Saturday column is hidden
        ' and its width shared by the five weekdays.
        Assert.Equal({Tuple.Create("Português", 0.08, 1.0, 1.5), Tuple.Create("Inglês", 0.08, 3.25, 0.75)}, Celulas(rpt.pnlContentSegunda))
        Assert.Equal({Tuple.Create("Matemática", 0.08, 1.0, 1.5)}, Celulas(rpt.pnlContentQuarta))
        Assert.Empty(Celulas(rpt.pnlContentTerca))
        Assert.False(rpt.pnlContentSabado.Visible)
        Assert.Equal({"07:00", "08:00", "09:00", "10:00", "11:00", "12:00"}, rpt.pnlHoras.Items.OfType(Of TextBox)().Select(Function(t) t.Value))
        ' 3.54 cm is 17.7 cm over five columns, the same total as six columns of the 2.95 cm that
        ' the Saturday column has in the next test.
        Assert.Equal(3.54, Math.Round(rpt.pnlContentSegunda.Width.To(UnitType.Cm).Value, 2))
        Assert.Contains("Matemática", TextRendering.Render(rpt))
    End Sub

    <Fact>
    Public Sub SetToReport_OverlappingLessonsShareTheColumnWidth()
        Dim rpt As New SubHorario()
        rpt.SetToReport(SubHorario.Tipo.ComSabado, New List(Of SubHorario.DiaHorario) From {
            New SubHorario.DiaHorario With {.Horas = "08:00 - 09:00", .Disciplina_Sabado = "Clube A"},
            New SubHorario.DiaHorario With {.Horas = "08:30 - 09:30", .Disciplina_Sabado = "Clube B"},
            New SubHorario.DiaHorario With {.Horas = "09:30 - 10:00", .Disciplina_Sabado = "Clube C"}})

        ' 2.95 cm less 0.16 cm of margins, halved: 1.395 cm each; the lesson after them touches
        ' but does not overlap, so it keeps the full width.
        Dim cells = Celulas(rpt.pnlContentSabado)
        Assert.Equal(3, cells.Count)
        Assert.Contains(Tuple.Create("Clube A", 0.08, 1.0, 1.0), cells)
        ' Clube B starts half an hour into Clube A, so it sits beside it at 0.08 + 1.395 = 1.475
        ' cm and 8:30 - 7:00 = 1.5 cm down.
        Assert.Contains(Tuple.Create("Clube B", 1.475, 1.5, 1.0), cells)
        Assert.Contains(Tuple.Create("Clube C", 0.08, 2.5, 0.5), cells)
        Assert.True(rpt.pnlContentSabado.Visible)
    End Sub

    <Fact>
    Public Sub SetToReport_UnreadableHoursThrow()
        Dim rpt As New SubHorario()
        ' The whole call fails with FormatException rather than leaving the unreadable row out.
        Assert.Throws(Of FormatException)(Sub() rpt.SetToReport(SubHorario.Tipo.ComSabado, New List(Of SubHorario.DiaHorario) From {
            New SubHorario.DiaHorario With {.Horas = "manhã", .Disciplina_2feira = "Português"}}))
    End Sub
End Class
