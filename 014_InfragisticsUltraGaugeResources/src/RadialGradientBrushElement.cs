using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Represents a two-color radial gradient object. 
	/// </summary>
	public class RadialGradientBrushElement : RadialGradientBrushElementBase
	{
		private Color _CenterColor = Color.White;
		private Color _SurroundColor = Color.Black;

		/// <summary>
		/// Initializes a new instance of the <see cref="RadialGradientBrushElement"/> class.
		/// </summary>
		public RadialGradientBrushElement() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="RadialGradientBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		public RadialGradientBrushElement(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets the starting color.
		/// </summary>
		[LocalizedDescription("SR_RadialGradientBrushElement_CenterColor")]
		[DefaultValue(typeof(Color), "White")]
		public virtual Color CenterColor
		{
			get { return _CenterColor; }
			set { _CenterColor = value; }
		}

		/// <summary>
		/// Returns or sets the ending color.
		/// </summary>
		[DefaultValue(typeof(Color), "Black")]
		[LocalizedDescription("SR_RadialGradientBrushElement_SurroundColor")]
		public virtual Color SurroundColor
		{
			get { return _SurroundColor; }
			set { _SurroundColor = value; }
		}

		/// <summary>
		/// Returns the Brush used for drawing on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		/// <param name="bounds">Boundry where the gradient effect will be applied.</param>
		/// <returns>Brush that will be used to draw.</returns>
		public override Brush GetBrush(RectangleF bounds)
		{
			// Always uses an ellipse fitted to the bounds. The path is disposed after the brush
			// has copied it, and the brush is returned to the caller.
			using (GraphicsPath path = new GraphicsPath())
			{
				path.AddEllipse(bounds);
				PathGradientBrush brush = new PathGradientBrush(path);
				brush.CenterColor = this.CenterColor;
				// A single surround color is applied to every point on the ellipse.
				brush.SurroundColors = new Color[] { this.SurroundColor };
				brush.FocusScales = this.FocusScales;

				// Calculate the center point of the gradient of the brush.
				//
				if (Measure.Percent == this.CenterPointMeasure)
				{
					// Percent mode treats CenterPoint as a 0 to 100 value on each axis of the
					// bounds. Pixel mode adds it to the top-left corner.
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
		/// <returns>A new <see cref="RadialGradientBrushElement"/> with the same parameters as the current instance.</returns>
		public virtual RadialGradientBrushElement Clone()
		{
			RadialGradientBrushElement brushElement = new RadialGradientBrushElement();

			brushElement.CenterColor = CenterColor;
			brushElement.CenterPoint = CenterPoint;
			brushElement.CenterPointMeasure = CenterPointMeasure;
			brushElement.FocusScales = FocusScales;
			brushElement.SetComponent(GaugeComponent);
			brushElement.Key = Key;
			brushElement.SurroundColor = SurroundColor;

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
	}
}
