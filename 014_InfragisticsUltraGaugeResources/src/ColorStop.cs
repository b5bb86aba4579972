using System.Drawing;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Provides information about a specific color stop used in a <see cref="BrushElement"/>.
	/// </summary>
	public class ColorStop : GaugeCollectionObject
	{
		private Color _Color;
		private float _Stop;

		/// <summary>
		/// Initializes a new <see cref="ColorStop"/>
		/// </summary>
		public ColorStop() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new <see cref="ColorStop"/> with the specified <see cref="GaugeComponent"/>
		/// </summary>
		/// <param name="gaugeComponent">The gauge component owns the object</param>
		public ColorStop(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets the color value of the current instance.
		/// </summary>
		[DefaultValue(typeof(Color), "")]
		[LocalizedDescription("SR_ColorStop_Color")]
		public virtual Color Color
		{
			get
			{
				return this._Color;
			}
			set
			{
				this._Color = value;
			}
		}

		/// <summary>
		/// Returns or sets the position of the color stop. Determines where the current color stop is located in the group of color stops located in a <see cref="MultiStopRadialGradientBrushElement"/>.
		/// </summary>
		[LocalizedDescription("SR_ColorStop_Stop")]
		[DefaultValue(0.0f)]
		public virtual float Stop
		{
			get
			{
				return this._Stop;
			}
			set
			{
				this._Stop = value;
			}
		}

		/// <summary>
		/// Returns a duplicate of the current instance.
		/// </summary>
		/// <returns>A new <see cref="ColorStop"/> with the same parameters as the current instance.</returns>
		public virtual ColorStop Clone()
		{
			// The copy shares the owner component and Key of the source, so it can stand in for
			// the original inside a collection clone.
			ColorStop colorStop = new ColorStop();

			colorStop.Color = Color;
			colorStop.SetComponent(GaugeComponent);
			// Key comes from the base collection object and is copied so that lookups by key still
			// work on the copy.
			colorStop.Key = Key;
			colorStop.Stop = Stop;
			return colorStop;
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
