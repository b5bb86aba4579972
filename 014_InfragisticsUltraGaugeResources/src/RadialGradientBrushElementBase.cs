using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Represents an abstract <see cref="BrushElement"/> that draws a color gradient.
	/// </summary>
	public abstract class RadialGradientBrushElementBase : BrushElement
	{
		private PointF _FocusScales;
		/// <summary>
		/// The default of (75, 25) in Percent places the center three quarters across and a quarter
		/// down the bounds.
		/// </summary>
		private PointF _CenterPoint = new PointF(75, 25);
		private Measure _CenterPointMeasure = Measure.Percent;

		/// <summary>
		/// Initializes a new instance of the <see cref="RadialGradientBrushElementBase"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		protected RadialGradientBrushElementBase(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets the center object of the gradient (as a <see cref="PointF"/> struct).
		/// </summary>
		[TypeConverter(typeof(Infragistics.UltraGauge.Resources.PointFConverter))]
		[DefaultValue(typeof(PointF), "75, 25")]
		public virtual PointF CenterPoint
		{
			get { return _CenterPoint; }
			set { _CenterPoint = value; }
		}

		/// <summary>
		/// Returns or sets the measurement system of the <see cref="PointF"/> (defaults to Percent).
		/// </summary>
		[DefaultValue(Measure.Percent)]
		public virtual Measure CenterPointMeasure
		{
			get { return _CenterPointMeasure; }
			set { _CenterPointMeasure = value; }
		}

		/// <summary>
		/// Returns or sets the center object of the color blend.
		/// </summary>
		[DefaultValue(typeof(PointF), "0, 0")]
		[TypeConverter(typeof(Infragistics.UltraGauge.Resources.PointFConverter))]
		public virtual PointF FocusScales
		{
			get { return _FocusScales; }
			set { _FocusScales = value; }
		}
	}
}
