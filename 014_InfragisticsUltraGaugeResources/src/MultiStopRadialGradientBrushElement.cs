using System.Drawing;
using System.Drawing.Drawing2D;
using Infragistics.Win.UltraWinGauge;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Represents a multi-color radial gradient object.
	/// </summary>
	public class MultiStopRadialGradientBrushElement : RadialGradientBrushElementBase
	{
		private ColorStopCollection _ColorStops;

		/// <summary>
		/// Initializes a new instance of the <see cref="MultiStopRadialGradientBrushElement"/> class.
		/// </summary>
		public MultiStopRadialGradientBrushElement() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="MultiStopRadialGradientBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeCompoennt">Gauge component that owns the object.</param>
		public MultiStopRadialGradientBrushElement(IGaugeComponent gaugeCompoennt) : base(gaugeCompoennt) 
		{
			// The stops share the owner given here. SetComponent below keeps them in step when the
			// owner changes.
			_ColorStops = new ColorStopCollection(gaugeCompoennt);
		}

		/// <summary>
		/// Returns a <see cref="ColorStopCollection"/> representing a collection of end points of the radial gradient.
		/// </summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public virtual ColorStopCollection ColorStops
		{
			get { return _ColorStops; }
		}

		/// <summary>
		/// Returns the Brush used for drawing on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		/// <param name="bounds">Boundry where the gradient effect will be applied.</param>
		/// <returns>Brush that will be used to draw.</returns>
		public override Brush GetBrush(RectangleF bounds)
		{
			// The path can be disposed at the end of the using block because PathGradientBrush
			// keeps its own copy of the points. The brush itself is returned undisposed, so the
			// caller owns it.
			using (GraphicsPath path = new GraphicsPath())
			{
				path.AddEllipse(bounds);
				var brush = new PathGradientBrush(path);

				var colorblend = this.ColorStops.GetColorBlend();
				// GDI+ interpolation colors require at least two entries, with positions starting
				// at 0 and ending at 1. Otherwise the brush is filled with Transparent instead of
				// throwing. ColorStops.Fix can bring the end positions to 0 and 1.
				if (colorblend.Colors.Length < 2
					|| colorblend.Positions.Length < 2 || colorblend.Positions[0] != 0 
					|| colorblend.Positions[colorblend.Positions.Length - 1] != 1 )
				{
					var clr = Color.Transparent;
					brush.CenterColor = clr;
					brush.SurroundColors = new Color[] { clr };
				}
				else
					brush.InterpolationColors = this.ColorStops.GetColorBlend();

				brush.FocusScales = this.FocusScales;

				// Calculate the center point of the gradient of the brush.
				//
				if (Measure.Percent == this.CenterPointMeasure)
				{
					// Example: bounds at (10, 20) sized 200 by 100 with the default (75, 25)
					// percent place the center at (160, 45).
					brush.CenterPoint = new PointF(bounds.Left + (bounds.Width * (this.CenterPoint.X / 100.0F)), bounds.Top + (bounds.Height * (this.CenterPoint.Y / 100.0F)));
				}
				else
				{
					// This is a straight pixel calculation
					brush.CenterPoint = new PointF(bounds.Left + this.CenterPoint.X, bounds.Top + this.CenterPoint.Y);

				}

				return brush;
			}
		}

		/// <summary>
		/// Returns a duplicate of the current instance.
		/// </summary>
		/// <returns>A new <see cref="MultiStopRadialGradientBrushElement"/> with the same parameters as the current instance.</returns>
		public virtual MultiStopRadialGradientBrushElement Clone()
		{
			MultiStopRadialGradientBrushElement brushElement = new MultiStopRadialGradientBrushElement();

			brushElement.CenterPoint = CenterPoint;
			brushElement.CenterPointMeasure = CenterPointMeasure;
			// The stops are cloned rather than shared, so editing the copy's stops does not change
			// the original.
			brushElement._ColorStops = this.ColorStops.Clone() as ColorStopCollection;
			brushElement.FocusScales = FocusScales;
			brushElement.SetComponent(GaugeComponent);
			brushElement.Key = Key;

			return brushElement;
		}

		/// <summary>
		/// Creates a copy of this instance.
		/// </summary>
		/// <returns>
		/// A new clone of this instance.
		/// </returns>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}

		/// <summary>
		/// Assigns the specified <see cref="GaugeComponent"/> to be owned by the gauge component.
		/// </summary>
		/// <param name="gaugeComponent">The gauge component owns the object.</param>
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			// The base call must come first so that the stops take the owner that was just
			// assigned.
			base.SetComponent(gaugeComponent);

			this.ColorStops.SetComponent(this.GaugeComponent);
		}
	}
}
