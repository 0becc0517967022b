/*
 * Builds a weekly timetable report with Telerik Reporting. SetToReport fills the header, logos and
 * student line from a Formula item, then turns each timetable row into six day cells, Monday to
 * Saturday. From the earliest and latest hours in those cells it builds an hour ruler (SetHours)
 * and six equally tall day columns with half-hour grid lines. It then places the lesson boxes with
 * SetHorario, which shares a column's width among lessons whose times overlap. Every vertical
 * position uses the same hour height in centimetres, so the ruler, grid and boxes line up only
 * while all three steps use the same minimum and maximum hours.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Xml.Serialization;
using Relatorios.Alunos.EB067_HLT_PR;
using Telerik.Reporting;
using Telerik.Reporting.Drawing;
using MilaLia.Reporting;
using MilaLia.Core.Extensions;
using DadosComuns;
using CelulaHorario = Relatorios.Alunos.EB067_HLT_PR.Formula.CelulaHorario;

namespace Relatorios.Alunos
{
    public partial class EB067_HLT_2023 : Telerik.Reporting.Report
    {
        /// <summary>
        /// Monday's content column, one of the six day panels that receive the grid lines and
        /// lesson boxes.
        /// </summary>
        internal virtual Panel pnlContentSegunda { get; set; }

        /// <summary>
        /// Vertical scale for the whole timetable: one hour is this many centimetres. Ruler labels,
        /// column heights, box positions and box heights are all derived from it.
        /// </summary>
        private double _alturaCentimetrosCorrespondenteUmaHora { get; set; } = 1;
        /// <summary>
        /// Height of one grid row; kept at half the hour height so two rows fill each hour label.
        /// </summary>
        private double _alturaCentimetrosCorrespondenteMeiaHora { get; set; } = 1d / 2;
        /// <summary>
        /// Border thickness in points for the ruler and grid lines.
        /// </summary>
        private double _borderWidth { get; set; } = 0.25;
        /// <summary>
        /// Horizontal padding in centimetres inside each day column. GetMaxWidthOfContainer
        /// subtracts it from the usable width, and GetLocation offsets boxes by the left margin.
        /// </summary>
        private double _cellRightMargin { get; set; } = 0.08;
        private double _cellLeftMargin { get; set; } = 0.08;

        /// <summary>
        /// "EFA67" shows the footer image instead of the school address and leaves the ID text box
        /// unset; any other ID shows the address and prints the ID.
        /// </summary>
        public EB067_HLT_2023(string IDRelatorio = "EB067")
        {
            InitializeComponent();

            Utils.SetDadosComuns(this);

            if (IDRelatorio == "EFA67")
            {
                this.pbImagemRodape.Visible = true;
                this.txtMoradaEscola.Visible = false;                
            }
            else
            {
                this.pbImagemRodape.Visible = false;
                this.txtMoradaEscola.Visible = true;
                txtIDRelatorio.Value = IDRelatorio;
            }
        }

        /// <summary>
        /// Must run after construction, because the ruler, grid and lesson boxes are added to the
        /// panels here. Calling it twice on one instance would add a second set of items.
        /// </summary>
        public void SetToReport(TipoRelatorio tp, Formula item, string tituloDiretorTurma = "Diretor(a) de turma", byte[] logoEsquerda = null, byte[] logoCentral = null, byte[] logoDireita = null)
        {
            switch (tp)
            {
                case TipoRelatorio.SemCabecalho:
                    this.groupFooterSection1.Visible = false;
                    break;

                case TipoRelatorio.UmAluno:
                    this.detail.Visible = false;
                    break;
            }

            txtTituloDiretorTurma.Value = tituloDiretorTurma;

            //Cabeçalho
            TextBox1.Value = string.IsNullOrWhiteSpace(item.Ensino) ? item.AnoLetivo : string.Format("{0} - {1}", item.AnoLetivo, item.Ensino);
            // Each header line shows only its first value when the second part is blank, otherwise
            // "first - second".
            TextBox4.Value = string.IsNullOrWhiteSpace(item.AnoEscolar) ? item.Turma : string.Format("{0} - {1}", item.AnoEscolar, item.Turma);

            //Horario
            DataSource = item;

            if (logoEsquerda != null)
                pbLogoEsquerda.Value = logoEsquerda.ToImage();

            if (logoCentral != null)
                pbLogoCentral.Value = logoCentral.ToImage();

            // With no right-hand logo given, the slot falls back to the school image from Escola
            // and is visible only when the item is marked as funded.
            if (logoDireita != null)
                pbLogoDireita.Value = logoDireita.ToImage();
            else
            {
                pbLogoDireita.Visible = item.ComFinanciamento;
                pbLogoDireita.Value = Escola.ImagemFundoSocialEuropeu;
            }


            if (item.FromConsulta)
            {
                this.PainelProcessoAluno.Visible = true;
                this.txtProcessoNome.Value = string.Format("{0} - {1}", item.NumProcesso, item.Nome);
            }

            // Each timetable row becomes six cells, one per weekday column of the row. The list
            // holds all Monday cells first, then Tuesday, and so on through Saturday.
            var celulasHorario = item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Monday, x.Disciplina_2feira)).Concat(
                                    item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Tuesday, x.Disciplina_3feira)).Concat(
                                        item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Wednesday, x.Disciplina_4feira)).Concat(
                                            item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Thursday, x.Disciplina_5feira)).Concat(
                                                item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Friday, x.Disciplina_6feira)).Concat(
                                                   item.Horario.Select(x => new CelulaHorario(x.Horas, DayOfWeek.Saturday, x.Disciplina_Sabado))))))).ToList();


            // Only whole hours are kept; minutes are dropped, so a lesson ending at 17:30 counts
            // as hour 17.
            var horas = celulasHorario.Select(x => x.HoraInicio.Hours)
                .Concat(celulasHorario.Select(x => x.HoraFim.Hours))
                .ToList();

            // Min and Max throw on an empty sequence, so an item with no timetable rows stops
            // here. The extra hour added to max gives room below the last hour. Example: hours 8
            // to 17 give min 8 and max 18, so the columns are (18 - 8 + 1) * 1 = 11 cm tall.
            var min = horas.Min();
            var max = horas.Max() + 1;

            var alturaTotalDeLinhas = (max - min + 1) * _alturaCentimetrosCorrespondenteUmaHora;

            var panels =
                new[]
                {
                    pnlContentSegunda,
                    pnlContentTerca,
                    pnlContentQuarta,
                    pnlContentQuinta,
                    pnlContentSexta,
                    pnlContentSabado
                }.ToList();

            // The three calls must share min and max. SetHours adds max - min + 1 labels of one
            // hour each, which matches the column height computed above.
            SetHours(min, max);
            MakeAllColumnPanelsSameHeightAndAddHalfHours(panels, alturaTotalDeLinhas, min, max);
            SetHorario(celulasHorario, min);
        }

        private void SetHours(int minHour, int maxHour)
        {
            // Labels are docked to the top in the order added, so they stack downward from
            // minHour. The zero width is left to docking. Every label after the first gets a top
            // border that forms the line between hours.
            for (int i = minHour; i <= maxHour; i++)
            {
                var textBox = new TextBox()
                {
                    Size = new SizeU()
                    {
                        Width = Unit.Cm(0),
                        Height = Unit.Cm(_alturaCentimetrosCorrespondenteUmaHora)
                    },
                };
                textBox.Style.BorderColor.Default = Color.Silver;
                textBox.Style.BorderWidth.Default = Unit.Point(_borderWidth);
                textBox.Style.BorderStyle.Right = BorderType.Solid;

                if (i > minHour)
                    textBox.Style.BorderStyle.Top = BorderType.Solid;

                textBox.Style.Font.Size = Unit.Point(8);
                textBox.Style.TextAlign = HorizontalAlign.Center;
                textBox.Style.VerticalAlign = VerticalAlign.Middle;

                textBox.Docking = DockingStyle.Top;
                // Pads single-digit hours with a zero, so 8 becomes "08:00".
                textBox.Value = string.Format("{0}{1}:00", (i > 9 ? "" : "0"), i);

                this.pnlHoras.Items.Add(textBox);
            }
        }

        /// <summary>
        /// Adds half-hour rows at fixed positions. Despite its name, maxHour here is a loop bound:
        /// the count is maxHour - minHour + 1 rows, each half an hour tall. Every row except the
        /// first has a top border, drawing a line every half hour.
        /// </summary>
        private void SetHalfHours(Panel pnl, int minHour, int maxHour)
        {
            var panelWidth = pnl.Width.Value;

            for (int i = minHour; i <= maxHour; i++)
            {
                var diff = (i - minHour) * _alturaCentimetrosCorrespondenteMeiaHora;

                var textBox = new TextBox()
                {
                    Size = new SizeU()
                    {
                        Width = Unit.Cm(panelWidth),
                        Height = Unit.Cm(_alturaCentimetrosCorrespondenteMeiaHora)
                    },
                    Location = new PointU()
                    {
                        X = Unit.Cm(0),
                        Y = Unit.Cm(diff)
                    }
                };


                if (i > minHour)
                {
                    textBox.Style.BorderColor.Top = Color.Silver;
                    textBox.Style.BorderStyle.Top = BorderType.Solid;
                    textBox.Style.BorderWidth.Top = Unit.Point(_borderWidth);
                }

                pnl.Items.Add(textBox);
            }
        }

        private void MakeAllColumnPanelsSameHeightAndAddHalfHours(List<Panel> panels, double sameHeight, int minHour, int maxHour)
        {
            foreach (Panel panel in panels)
            {
                panel.Height = new Unit(sameHeight, UnitType.Cm);

                // The bound 2 * max - (min - 1) makes SetHalfHours add exactly 2 * (max - min + 1)
                // rows. Example: min 8, max 18 gives a bound of 29, so rows 8 to 29 make 22
                // half-hour rows of 0.5 cm, filling the 11 cm column.
                SetHalfHours(panel, minHour, (maxHour * 2) - (minHour - 1));
            }
        }

        private void SetHorario(List<CelulaHorario> celulasHorario, int minHour)
        {
            // Cells are grouped by day so each group is drawn into its own column. No Sunday cells
            // are created above, and the filter keeps any out of the default Saturday panel.
            var groupByDay =
                celulasHorario
                    .Where(x => x.Dia != DayOfWeek.Sunday)
                    .GroupBy(x => x.Dia)
                    .ToList();

            foreach (var grupo in groupByDay)
            {
                var dia = grupo.Key;

                var maxWidth = GetMaxWidthOfContainer(dia);

                var pnlContent = GetPanelContent(dia);

                foreach (var celula in grupo.ToList())
                {
                    var index = 0;

                    // Collects every cell linked to this one through a chain of overlapping times.
                    // Distinct removes entries added more than once, and sorting by start time
                    // sets the left-to-right order of the boxes.
                    var celulasParaCalcularWidth = GetCelulasIntersects(celula, grupo.ToList(), null, null).Distinct().OrderBy(x => x.HoraInicio).ThenBy(x => x.HoraInicio).ToList();

                    foreach (var celulaForLocation in celulasParaCalcularWidth)
                    {
                        var horas = celulaForLocation.HoraInicio.Hours;
                        var horaInicioCelula = TimeSpan.Parse(string.Format("{0}{1}:00", (horas > 9 ? "" : "0"), horas));

                        // All cells in an overlapping group share the column width equally.
                        // Example: a 3 cm panel leaves 2.84 cm; two overlapping lessons get 1.42
                        // cm each, and the second starts at 1.42 + 0.08 = 1.5 cm.
                        var larguraPorCelula = (maxWidth / celulasParaCalcularWidth.Count);

                        var location = GetLocation(celulaForLocation.HoraInicio, horaInicioCelula, minHour, horas, larguraPorCelula, index);
                        var size = GetSize(celulaForLocation.HoraFim, celulaForLocation.HoraInicio, larguraPorCelula);

                        CriaCelula(pnlContent, celulaForLocation.Disciplina, location, size);

                        index++;
                    }
                }
            }
        }

        /// <summary>
        /// Finds, recursively, the cells transitively overlapping source. listaToReturn and
        /// tratados are created on the first call and shared by the recursive calls, which add to
        /// them; the values those calls return are ignored. A cell normally overlaps itself. A
        /// zero-length cell does not, so with no other overlaps the method returns a list holding
        /// only source.
        /// </summary>
        private List<CelulaHorario> GetCelulasIntersects(CelulaHorario source, List<CelulaHorario> lista, List<CelulaHorario> listaToReturn, List<CelulaHorario> tratados)
        {
            var restantes = lista.Where(x => ContainsCelula(source, x) || ContainsCelula(x, source)).ToList();

            if (!restantes.Any())
                return new[] { source }.ToList();

            if (listaToReturn == null)
                listaToReturn = new List<CelulaHorario>();

            listaToReturn.AddRange(restantes);

            if (tratados == null)
                tratados = new List<CelulaHorario>();

            tratados.Add(source);

            foreach (var item in restantes.Where(x => !tratados.Contains(x)).ToList())
            {
                GetCelulasIntersects(item, lista, listaToReturn, tratados);
            }

            return listaToReturn;
        }

        /// <summary>
        /// True when celula1 starts inside [start, end) of celula2 or ends inside (start, end].
        /// Callers test both orders because a cell lying wholly inside celula1 is found only in the
        /// reverse call: 8:00-10:00 against 8:30-9:00 is false one way and true the other.
        /// Back-to-back lessons such as 8:00-9:00 and 9:00-10:00 do not overlap.
        /// </summary>
        private bool ContainsCelula(CelulaHorario celula1, CelulaHorario celula2)
        {
            if ((celula1.HoraInicio >= celula2.HoraInicio && celula1.HoraInicio < celula2.HoraFim) ||
                (celula1.HoraFim > celula2.HoraInicio && celula1.HoraFim <= celula2.HoraFim))
                return true;

            return false;
        }

        private Panel GetPanelContent(DayOfWeek dia)
        {
            switch (dia)
            {
                case DayOfWeek.Monday:
                    return pnlContentSegunda;
                case DayOfWeek.Tuesday:
                    return pnlContentTerca;
                case DayOfWeek.Wednesday:
                    return pnlContentQuarta;
                case DayOfWeek.Thursday:
                    return pnlContentQuinta;
                case DayOfWeek.Friday:
                    return pnlContentSexta;
                // Saturday and any other value fall through to the Saturday column.
                default:
                    return pnlContentSabado;
            }
        }

        private double GetMaxWidthOfContainer(DayOfWeek dia)
        {
            return GetPanelContent(dia).Width.Value - (_cellLeftMargin + _cellRightMargin);
        }

        private PointU GetLocation(TimeSpan horaInicio, TimeSpan horaInicioCelula, int minHour, int hora, double larguraPorCelula, int index)
        {
            // The Y position is the whole hours since minHour plus the minutes past the hour, both
            // scaled by the hour height. Example: min 8 and a start of 10:30 give 2 + 30 / 60 =
            // 2.5 cm.
            var difHora = hora - minHour;

            var height = (_alturaCentimetrosCorrespondenteUmaHora * difHora) + ((horaInicio.Subtract(horaInicioCelula).TotalMinutes) * _alturaCentimetrosCorrespondenteUmaHora) / 60;

            var width = (larguraPorCelula * index) + _cellLeftMargin;

            return new PointU()
            {
                X = Unit.Cm(width),
                Y = Unit.Cm(height)
            };
        }

        private SizeU GetSize(TimeSpan horaFim, TimeSpan horaInicio, double larguraPorCelula)
        {
            // The height is proportional to the duration: a 10:30-12:00 lesson is 90 minutes, so
            // it is 1.5 cm tall.
            var height = (horaFim.Subtract(horaInicio).TotalMinutes * _alturaCentimetrosCorrespondenteUmaHora) / 60;

            return new SizeU()
            {
                Width = Unit.Cm(larguraPorCelula),
                Height = Unit.Cm(height)
            };
        }

        private void CriaCelula(Panel pnl, string descricao, PointU location, SizeU size)
        {
            var panelCelula = new Panel()
            {
                Size = size,
                Location = location,
            };

            panelCelula.Style.BorderColor.Default = Color.Black;
            panelCelula.Style.BorderWidth.Default = Unit.Point(0.5);
            panelCelula.Style.BorderStyle.Default = BorderType.Solid;

            // A thin navy strip docked on the left edge marks the box as a lesson. The description
            // box fills the remaining space.
            var hasAula = new HtmlTextBox()
            {
                Size = new SizeU
                {
                    Width = Unit.Point(2),
                    Height = Unit.Cm(0)
                },
                Style =
                {
                    BackgroundColor = Color.Navy,
                },
                Docking = DockingStyle.Left
            };

            // The description is rendered as HTML at a small fixed font. Growing and shrinking are
            // turned off, so long text cannot change the box height computed from the lesson
            // times.
            var descTextBox = new HtmlTextBox()
            {
                Docking = DockingStyle.Fill,
                Style =
                {
                    Font =
                    {
                        Size = Unit.Point(5.3)
                    },
                    TextAlign = HorizontalAlign.Left,
                    VerticalAlign = VerticalAlign.Top,
                    BackgroundColor = Color.Gainsboro,
                },
                Value = descricao,
                CanGrow = false,
                CanShrink = false,
            };

            panelCelula.Items.AddRange(
                new[] { hasAula, descTextBox }.ToArray());

            pnl.Items.Add(panelCelula);
        }
    }
}
