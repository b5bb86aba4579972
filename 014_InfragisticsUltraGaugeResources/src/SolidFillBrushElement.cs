using System;
using System.Drawing;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Represents a fill of a single color.
	/// </summary>
	public class SolidFillBrushElement : BrushElement
	{
		#region Member Variables

		// Color of the solid fill
		private Color _Color;

		#endregion
		#region Constructors

		/// <summary>
		/// Initializes a new instance of the <see cref="SolidFillBrushElement"/> class.
		/// </summary>
		public SolidFillBrushElement() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="SolidFillBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		public SolidFillBrushElement(IGaugeComponent gaugeComponent) : this(gaugeComponent, Color.Empty)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="SolidFillBrushElement"/> class.
		/// </summary>
		/// <param name="color">Color of the solid fill.</param>
		public SolidFillBrushElement(Color color) : this(null, color)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="SolidFillBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		/// <param name="color">Color of the solid fill.</param>
		public SolidFillBrushElement(IGaugeComponent gaugeComponent, Color color) : base(gaugeComponent)
		{
			this.Color = color;
		}

		#endregion
		#region Methods

		/// <summary>
		/// Returns the Brush used for drawing on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		/// <param name="bounds">Boundry where the single color will be applied.</param>
		public override Brush GetBrush(RectangleF bounds)
		{
			// A new brush is created on every call, and the caller must dispose it.
			return new SolidBrush(Color);
		}

		#endregion
		#region Properties

		/// <summary>
		/// Returns or sets the color to be used when filling in a GraphicsPath.
		/// </summary>
		[DefaultValue(typeof(Color), "")]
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

		#endregion
		#region Base Overrides

		/// <summary>
		/// Returns a <see cref="String"/> that represents the current <see cref="Object"/>.
		/// </summary>
		/// <returns>A <see cref="String"/> that represents the current <see cref="Object"/>.</returns>
		public override string ToString()
		{
			// The text is made from the color, so two fills with the same color show the same
			// label.
			return "Solid Fill: " + this.Color.ToString();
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

		#endregion
		#region Clone

		/// <summary>
		/// Returns a duplicate of the current instance.
		/// </summary>
		/// <returns>A new <see cref="SolidFillBrushElement"/> with the same parameters as the current instance.</returns>
		public virtual SolidFillBrushElement Clone()
		{
			SolidFillBrushElement brushElement = new SolidFillBrushElement();

			brushElement.Color = this.Color;
			brushElement.SetComponent(GaugeComponent);
			brushElement.Key = this.Key;

			return brushElement;
		}

		#endregion
	}
}
