// Stand-in for the commercial Telerik Reporting library: the graph item's definition types.
// Nothing is drawn; the text rendering prints the graph's data points.
using System.Collections.ObjectModel;
using Telerik.Reporting.Drawing;

namespace Telerik.Reporting
{
    public enum GraphAxisLabelPlacement { Auto, NextToAxis, OutsideEnd }
    public enum GraphItemPosition { TopLeft, TopCenter, TopRight, MiddleLeft, MiddleRight, BottomLeft, BottomCenter, BottomRight }
    public enum GraphSeriesArrangeMode { Clustered, Stacked, Stacked100, Overlapped }
    public enum BarDataPointLabelAlignment { Center, InsideBase, InsideEnd, OutsideEnd }

    public class GraphGroup
    {
        public string Name { get; set; } = "";
        public GroupingCollection Groupings { get; } = new GroupingCollection();
        public SortingCollection Sortings { get; } = new SortingCollection();
    }
    public abstract class GraphScale
    {
        public int SpacingSlotCount { get; set; } = 1;
    }
    public class CategoryScale : GraphScale { }
    public class NumericalScale : GraphScale
    {
        public double? Minimum { get; set; }
        public double? Maximum { get; set; }
        public double? MinorStep { get; set; }
        public double? MajorStep { get; set; }
    }
    public class GraphAxis
    {
        public string Name { get; set; } = "";
        public GraphScale Scale { get; set; }
        public Style Style { get; } = new Style();
        public GraphAxisLabelPlacement LabelPlacement { get; set; }
        public string Title { get; set; }
    }
    public abstract class GraphCoordinateSystem
    {
        public string Name { get; set; } = "";
    }
    public class CartesianCoordinateSystem : GraphCoordinateSystem
    {
        public GraphAxis XAxis { get; set; }
        public GraphAxis YAxis { get; set; }
    }
    public class PolarCoordinateSystem : GraphCoordinateSystem
    {
        public GraphAxis RadialAxis { get; set; }
        public GraphAxis AngularAxis { get; set; }
    }
    public class LegendItem
    {
        public string Value { get; set; }
        public Style Style { get; } = new Style();
    }
    public abstract class GraphSeries
    {
        public string Name { get; set; } = "";
        public GraphGroup CategoryGroup { get; set; }
        public GraphGroup SeriesGroup { get; set; }
        public GraphCoordinateSystem CoordinateSystem { get; set; }
        public LegendItem LegendItem { get; } = new LegendItem();
        public string DataPointLabel { get; set; }
        public Style DataPointLabelStyle { get; } = new Style();
        public ColorPalette ColorPalette { get; set; }
    }
    public class BarSeries : GraphSeries
    {
        public string X { get; set; }
        public string Y { get; set; }
        public GraphSeriesArrangeMode ArrangeMode { get; set; }
        public BarDataPointLabelAlignment DataPointLabelAlignment { get; set; }
    }
    public class GraphLegend
    {
        public Style Style { get; } = new Style();
        public GraphItemPosition Position { get; set; }
        public Unit Width { get; set; }
    }
    public class Graph : DataItem
    {
        public Collection<GraphGroup> CategoryGroups { get; } = new Collection<GraphGroup>();
        public Collection<GraphGroup> SeriesGroups { get; } = new Collection<GraphGroup>();
        public Collection<GraphCoordinateSystem> CoordinateSystems { get; } = new Collection<GraphCoordinateSystem>();
        public Collection<GraphSeries> Series { get; } = new Collection<GraphSeries>();
        public GraphLegend Legend { get; } = new GraphLegend();
        public Style PlotAreaStyle { get; } = new Style();
    }
}
