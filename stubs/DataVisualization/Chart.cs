// Stand-in for the chart control, which Mono cannot initialise. It keeps the settings the
// chart screen's designer makes and draws nothing beyond the control's own background.
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public enum AxisEnabled { Auto, True, False }
    public enum ChartDashStyle { NotSet, Dash, Solid }
    public enum TextOrientation { Auto, Horizontal, Rotated270 }
    public enum ChartColorPalette { None, Grayscale }

    public class Chart : Control, ISupportInitialize
    {
        public Collection<ChartArea> ChartAreas { get; } = new Collection<ChartArea>();
        public Collection<Legend> Legends { get; } = new Collection<Legend>();
        /// <summary>
        /// These are plain collections, so items can only be found by index, not by name as in the
        /// library's named chart collections.
        /// </summary>
        public Collection<Series> Series { get; } = new Collection<Series>();
        public ChartColorPalette Palette { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ChartArea
    {
        public Axis AxisX { get; } = new Axis();
        public Axis AxisX2 { get; } = new Axis();
        public Axis AxisY { get; } = new Axis();
        public Axis AxisY2 { get; } = new Axis();
        public Color BackColor { get; set; }
        public ElementPosition InnerPlotPosition { get; } = new ElementPosition();
        public string Name { get; set; }
    }

    public class ElementPosition
    {
        public bool Auto { get; set; } = true;
        public float Height { get; set; }
        public float Width { get; set; }
        public float X { get; set; }
    }

    public class Axis
    {
        public AxisEnabled Enabled { get; set; }
        public bool IsLabelAutoFit { get; set; } = true;
        public LabelStyle LabelStyle { get; } = new LabelStyle();
        public Color LineColor { get; set; }
        public Grid MajorGrid { get; } = new Grid();
        /// <summary>
        /// This is typed as Grid here. In the library, MajorTickMark is a TickMark, a Grid subclass
        /// that adds tick settings such as size and style.
        /// </summary>
        public Grid MajorTickMark { get; } = new Grid();
        public TextOrientation TextOrientation { get; set; }
        public string Title { get; set; }
        public Font TitleFont { get; set; }
        public Color TitleForeColor { get; set; }
    }

    public class LabelStyle
    {
        public bool Enabled { get; set; } = true;
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
        public string Format { get; set; }
    }

    /// <summary>A grid or tick mark line.</summary>
    public class Grid
    {
        public bool Enabled { get; set; } = true;
        public Color LineColor { get; set; }
        public ChartDashStyle LineDashStyle { get; set; }
    }

    public class Legend
    {
        public bool Enabled { get; set; } = true;
        public string Name { get; set; }
    }

    public class Series
    {
        public string ChartArea { get; set; }
        public string Legend { get; set; }
        public string Name { get; set; }
    }
}
