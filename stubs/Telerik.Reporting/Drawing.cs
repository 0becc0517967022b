// Stand-in for the commercial Telerik Reporting library, which no package registry serves.
// It holds only the types and members that the report parts use, so that their designers compile
// and their code runs; TextRendering.cs is the host's part for examples and tests. It is no renderer.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Globalization;

namespace Telerik.Reporting.Drawing
{
    public enum UnitType { Pixel, Point, Pica, Inch, Mm, Cm, Em, Ex, Percent }
    public enum BorderType { None, Solid, Single = Solid, Dotted, Dashed, Double, Groove, Ridge, Inset, Outset }
    public enum LineStyle { Solid, Dashed, Dotted, None }
    public enum HorizontalAlign { Left, Center, Right, Justify }
    public enum VerticalAlign { Top, Middle, Bottom }
    public enum ImageSizeMode { AutoSize, Center, Stretch, ScaleProportional, Normal, Fit }
    public enum WatermarkPosition { Behind, Front }

    /// <summary>A length with its unit; arithmetic and comparisons convert to the left operand's unit.</summary>
    [Serializable]
    public partial struct Unit : IComparable<Unit>
    {
        public static readonly Unit Empty = new Unit();
        public static readonly Unit Zero = new Unit(0, UnitType.Pixel);
        private readonly double value;
        private readonly UnitType type;
        private readonly bool set;

        public Unit(double value) : this(value, UnitType.Pixel) { }
        public Unit(double value, UnitType type) { this.value = value; this.type = type; set = true; }

        public double Value => value;
        public UnitType Type => type;
        public bool IsEmpty => !set;

        public static Unit Cm(double value) => new Unit(value, UnitType.Cm);
        public static Unit Mm(double value) => new Unit(value, UnitType.Mm);
        public static Unit Inch(double value) => new Unit(value, UnitType.Inch);
        public static Unit Point(double value) => new Unit(value, UnitType.Point);
        public static Unit Pixel(double value) => new Unit(value, UnitType.Pixel);
        public static Unit Pica(double value) => new Unit(value, UnitType.Pica);

        private static double PointsPer(UnitType t)
        {
            switch (t)
            {
                case UnitType.Point: return 1;
                case UnitType.Pica: return 12;
                case UnitType.Inch: return 72;
                case UnitType.Cm: return 72 / 2.54;
                case UnitType.Mm: return 72 / 25.4;
                case UnitType.Pixel: return 72 / DotsPerInch;
                default: throw new InvalidOperationException("Unit type " + t + " has no absolute length.");
            }
        }

        public Unit To(UnitType target) => !set ? this : type == target ? this : new Unit(value * PointsPer(type) / PointsPer(target), target);
        private double In(UnitType target) => To(target).value;

        /// <summary>Dots per inch used to turn pixels into lengths.</summary>
        public const double DotsPerInch = 96;
        public Unit Add(Unit other) => this + other;
        public static Unit Add(Unit a, Unit b) => a + b;
        public Unit Subtract(Unit other) => this - other;
        public Unit Multiply(double factor) => this * factor;
        public Unit Divide(double divisor) => this / divisor;

        public static Unit operator +(Unit a, Unit b) => !a.set ? b : new Unit(a.value + b.In(a.type), a.type);
        public static Unit operator -(Unit a, Unit b) => !a.set ? new Unit(-b.value, b.type) : new Unit(a.value - b.In(a.type), a.type);
        public static Unit operator -(Unit a) => new Unit(-a.value, a.type);
        public static Unit operator *(Unit a, double f) => new Unit(a.value * f, a.type);
        public static Unit operator *(double f, Unit a) => new Unit(a.value * f, a.type);
        public static Unit operator /(Unit a, double f) => new Unit(a.value / f, a.type);
        public static double operator /(Unit a, Unit b) => a.In(UnitType.Point) / b.In(UnitType.Point);
        public static bool operator ==(Unit a, Unit b) => a.CompareTo(b) == 0 && a.set == b.set;
        public static bool operator !=(Unit a, Unit b) => !(a == b);
        public static bool operator <(Unit a, Unit b) => a.CompareTo(b) < 0;
        public static bool operator >(Unit a, Unit b) => a.CompareTo(b) > 0;
        public static bool operator <=(Unit a, Unit b) => a.CompareTo(b) <= 0;
        public static bool operator >=(Unit a, Unit b) => a.CompareTo(b) >= 0;

        public int CompareTo(Unit other)
        {
            double a = set ? In(UnitType.Point) : 0, b = other.set ? other.In(UnitType.Point) : 0;
            return Math.Abs(a - b) < 1e-9 ? 0 : a.CompareTo(b);
        }
        public override bool Equals(object obj) => obj is Unit u && this == u;
        public override int GetHashCode() => (set ? In(UnitType.Point) : 0).GetHashCode();

        private static readonly string[] Suffixes = { "px", "pt", "pc", "in", "mm", "cm", "em", "ex", "%" };
        public override string ToString() => !set ? "" : value.ToString(CultureInfo.InvariantCulture) + Suffixes[(int)type];
        public static Unit Parse(string text)
        {
            text = (text ?? "").Trim();
            if (text.Length == 0) return Empty;
            for (int i = 0; i < Suffixes.Length; i++)
                if (text.EndsWith(Suffixes[i], StringComparison.OrdinalIgnoreCase))
                    return new Unit(double.Parse(text.Substring(0, text.Length - Suffixes[i].Length), CultureInfo.InvariantCulture), (UnitType)i);
            return new Unit(double.Parse(text, CultureInfo.InvariantCulture), UnitType.Pixel);
        }
    }

    [Serializable]
    public struct SizeU
    {
        public static readonly SizeU Empty = new SizeU();
        public SizeU(Unit width, Unit height) { Width = width; Height = height; }
        public Unit Width { get; set; }
        public Unit Height { get; set; }
        public override string ToString() => Width + ", " + Height;
    }

    [Serializable]
    public struct PointU
    {
        public static readonly PointU Empty = new PointU();
        public PointU(Unit x, Unit y) { X = x; Y = y; }
        public Unit X { get; set; }
        public Unit Y { get; set; }
        public override string ToString() => X + ", " + Y;
    }

    [Serializable]
    public struct RectangleU
    {
        public RectangleU(PointU location, SizeU size) { Location = location; Size = size; }
        public PointU Location { get; set; }
        public SizeU Size { get; set; }
        public Unit Left => Location.X;
        public Unit Top => Location.Y;
        public Unit Width => Size.Width;
        public Unit Height => Size.Height;
        public Unit Right => Location.X + Size.Width;
        public Unit Bottom => Location.Y + Size.Height;
    }

    [Serializable]
    public class MarginsU
    {
        public MarginsU() { }
        public MarginsU(Unit left, Unit right, Unit top, Unit bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public Unit Left { get; set; }
        public Unit Right { get; set; }
        public Unit Top { get; set; }
        public Unit Bottom { get; set; }
    }

    /// <summary>A value for each side, falling back on Default.</summary>
    public abstract class Sides<T>
    {
        private T top, bottom, left, right;
        private bool hasTop, hasBottom, hasLeft, hasRight;
        public T Default { get; set; }
        public T Top { get => hasTop ? top : Default; set { top = value; hasTop = true; } }
        public T Bottom { get => hasBottom ? bottom : Default; set { bottom = value; hasBottom = true; } }
        public T Left { get => hasLeft ? left : Default; set { left = value; hasLeft = true; } }
        public T Right { get => hasRight ? right : Default; set { right = value; hasRight = true; } }
        internal void CopyTo(Sides<T> other)
        {
            other.Default = Default;
            if (hasTop) other.Top = top;
            if (hasBottom) other.Bottom = bottom;
            if (hasLeft) other.Left = left;
            if (hasRight) other.Right = right;
        }
    }
    public class BorderColor : Sides<Color> { }
    public class BorderStyle : Sides<BorderType> { }
    public class BorderWidth : Sides<Unit> { }

    public class Padding
    {
        public Unit Top { get; set; }
        public Unit Bottom { get; set; }
        public Unit Left { get; set; }
        public Unit Right { get; set; }
    }

    public class Font
    {
        public string Name { get; set; } = "Arial";
        public Unit Size { get; set; } = Unit.Point(10);
        public bool Bold { get; set; }
        public bool Italic { get; set; }
        public bool Underline { get; set; }
        public bool Strikeout { get; set; }
        public FontStyle Style
        {
            get => (Bold ? FontStyle.Bold : 0) | (Italic ? FontStyle.Italic : 0) | (Underline ? FontStyle.Underline : 0) | (Strikeout ? FontStyle.Strikeout : 0);
            set { Bold = value.HasFlag(FontStyle.Bold); Italic = value.HasFlag(FontStyle.Italic); Underline = value.HasFlag(FontStyle.Underline); Strikeout = value.HasFlag(FontStyle.Strikeout); }
        }
    }

    public class BackgroundImage
    {
        public object ImageData { get; set; }
        public string MimeType { get; set; }
    }

    public class Style
    {
        public bool Visible { get; set; } = true;
        public Color Color { get; set; } = Color.Black;
        public Color BackgroundColor { get; set; } = Color.Transparent;
        public BackgroundImage BackgroundImage { get; } = new BackgroundImage();
        public Font Font { get; private set; } = new Font();
        public BorderColor BorderColor { get; private set; } = new BorderColor { Default = Color.Black };
        public BorderStyle BorderStyle { get; private set; } = new BorderStyle();
        public BorderWidth BorderWidth { get; private set; } = new BorderWidth { Default = Unit.Point(1) };
        public Padding Padding { get; } = new Padding();
        public HorizontalAlign TextAlign { get; set; }
        public VerticalAlign VerticalAlign { get; set; }
        public Color LineColor { get; set; } = Color.Black;
        public LineStyle LineStyle { get; set; }
        public Unit LineWidth { get; set; } = Unit.Point(1);

        public Style Clone()
        {
            var s = (Style)MemberwiseClone();
            s.Font = new Font { Name = Font.Name, Size = Font.Size, Style = Font.Style };
            s.BorderColor = new BorderColor(); BorderColor.CopyTo(s.BorderColor);
            s.BorderStyle = new BorderStyle(); BorderStyle.CopyTo(s.BorderStyle);
            s.BorderWidth = new BorderWidth(); BorderWidth.CopyTo(s.BorderWidth);
            return s;
        }
    }

    /// <summary>Style applied to an item when all its filters hold.</summary>
    public class FormattingRule
    {
        public FilterCollection Filters { get; } = new FilterCollection();
        public Style Style { get; } = new Style();
        public bool StopIfTrue { get; set; }
    }

    public class ConditionalFormatting : Collection<FormattingRule>
    {
        public void AddRange(IEnumerable<FormattingRule> rules) { foreach (var r in rules) Add(r); }
    }

    public interface ISelector { }
    public class TypeSelector : ISelector
    {
        public TypeSelector() { }
        public TypeSelector(Type type) { Type = type; }
        public Type Type { get; set; }
    }
    public class StyleSelector : ISelector
    {
        public StyleSelector() { }
        public StyleSelector(string styleName) { StyleName = styleName; }
        public StyleSelector(Type type, string styleName) { Type = type; StyleName = styleName; }
        public Type Type { get; set; }
        public string StyleName { get; set; }
    }
    public class SelectorCollection : Collection<ISelector>
    {
        public void AddRange(IEnumerable<ISelector> selectors) { foreach (var s in selectors) Add(s); }
    }
    public class StyleRule
    {
        public SelectorCollection Selectors { get; } = new SelectorCollection();
        public Style Style { get; } = new Style();
    }
    public class StyleSheet : Collection<StyleRule>
    {
        public void AddRange(IEnumerable<StyleRule> rules) { foreach (var r in rules) Add(r); }
    }

    public abstract class Watermark
    {
        public WatermarkPosition Position { get; set; }
        public bool PrintOnFirstPage { get; set; } = true;
        public bool PrintOnLastPage { get; set; } = true;
        public double Opacity { get; set; } = 1;
    }
    public class PictureWatermark : Watermark
    {
        public object Image { get; set; }
        public ImageSizeMode Sizing { get; set; }
    }
    public class TextWatermark : Watermark
    {
        public string Text { get; set; }
    }
    public class ColorPalette
    {
        public ColorPalette() { }
        public ColorPalette(IEnumerable<Color> colors) { Colors.AddRange(colors); }
        public List<Color> Colors { get; } = new List<Color>();
        public void AddColors(IEnumerable<Color> colors) => Colors.AddRange(colors);
    }
}

namespace Telerik.Reporting.Drawing.Shapes
{
    public enum LineDirection { NS, EW, NE, NW, TopLeftToBottomRight = NW, ForwardDiagonal = NE, EastWest = EW }
    public abstract class ShapeBase { }
    public class LineShape : ShapeBase
    {
        public LineShape() { }
        public LineShape(LineDirection direction) { Direction = direction; }
        public LineDirection Direction { get; set; }
    }
    public class EllipseShape : ShapeBase
    {
        public EllipseShape() { }
        public EllipseShape(double angle) { Angle = angle; }
        public double Angle { get; set; }
    }
    public class PolygonShape : ShapeBase
    {
        public PolygonShape() { }
        public PolygonShape(int sides, double startAngle, int concavity) { Sides = sides; StartAngle = startAngle; Concavity = concavity; }
        public int Sides { get; set; }
        public double StartAngle { get; set; }
        public int Concavity { get; set; }
    }
}
