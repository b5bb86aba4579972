using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Base class of the brush elements, which describe how a primitive is filled.
	/// </summary>
	public abstract class BrushElement : GaugeCollectionObject
	{
		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		protected BrushElement(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns a new Brush that fills the given bounds; the caller disposes it. Null means no fill.
		/// </summary>
		/// <param name="bounds">Area the brush will fill.</param>
		public abstract Brush GetBrush(RectangleF bounds);
	}
}
