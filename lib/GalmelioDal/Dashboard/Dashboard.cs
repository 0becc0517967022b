using System;
using System.Collections.Generic;

namespace GalmelioDal.Dashboard
{
    /// <summary>The school's completion of planned lessons, as the dashboard's bar (dataSource["%"]) and red line show it.</summary>
    public class CumprimentoDePrevistas
    {
        public DateTime data { get; set; }
        public double percentagemRedLine { get; set; }
        public Dictionary<string, double> dataSource { get; set; }

        public static string GenerateCumprimentosDePrevistasKey(int anoLectivo)
        {
            return "CumprimentoDePrevistas#" + anoLectivo;
        }
    }

    /// <summary>One teacher's completion of planned lessons (dSource["%"]) and justified-absence red line.</summary>
    public class CumprimentoDePrevistasProfessor
    {
        public DateTime data { get; set; }
        public double percentagemRedLine { get; set; }
        public Dictionary<string, double> dSource { get; set; }

        public static string GenerateCumprimentosDePrevistasKey(int anoLectivo)
        {
            return "CumprimentoDePrevistasProfessor#" + anoLectivo;
        }
    }

    /// <summary>A teacher's count of lessons with no summary.</summary>
    public class SumariosEmFalta
    {
        public int idProfessor { get; set; }
        public string professor { get; set; }
        public int numSumariosEmFalta { get; set; }

        public static string GenerateSumarioEmFaltaKey(int anoLectivo)
        {
            return "SumariosEmFalta#" + anoLectivo;
        }
    }
}
