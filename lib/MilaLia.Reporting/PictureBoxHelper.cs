using System;
using System.Collections.Generic;
using Telerik.Reporting;
using Telerik.Reporting.Drawing;

namespace MilaLia.Reporting
{
    /// <summary>Logo picture boxes of the report headers and footers (pbLogoEsquerda, pbLogoCentral, pbLogoDireita, pbImagemRodape).</summary>
    public static class PictureBoxHelper
    {
        /// <summary>Printable width, in cm, of an A4 page when the report gives none.</summary>
        private const double A4PortraitWidthCm = 21.0, A4LandscapeWidthCm = 29.7;

        /// <summary>
        /// Fills the report's items through <paramref name="setDadosComuns"/> with the picture boxes configured,
        /// for schools whose logos carry so much information that they must keep their proportions.
        /// </summary>
        public static void AjustaLogotiposComMuitaInformacao(Report report, Action<IEnumerable<ReportItemBase>, bool> setDadosComuns)
        {
            setDadosComuns(report.Items, true);
        }

        /// <summary>
        /// Makes a logo keep its proportions; the central logo and the footer image span the report's width
        /// (<paramref name="widthCm"/>, or the A4 width for the orientation when it is 0). Other items are left as they are.
        /// </summary>
        public static void ConfigurePictureBox(ReportItemBase item, bool landscape, double widthCm)
        {
            var picture = item as PictureBox;
            if (picture == null || !picture.Name.StartsWith("pb", StringComparison.Ordinal)) return;
            picture.Sizing = ImageSizeMode.ScaleProportional;
            if (picture.Name == "pbLogoCentral" || picture.Name == "pbImagemRodape")
            {
                if (widthCm <= 0) widthCm = landscape ? A4LandscapeWidthCm : A4PortraitWidthCm;
                picture.Location = new PointU(Unit.Cm(0), picture.Location.Y);
                picture.Width = Unit.Cm(widthCm);
            }
        }
    }
}
