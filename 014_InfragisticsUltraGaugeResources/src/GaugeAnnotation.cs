namespace Infragistics.UltraGauge.Resources {
	using System;
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Defines behavior of an annotation that can be added to a gauge and rendered.
	/// </summary>
	public abstract class GaugeAnnotation : GaugeCollectionObject
	{
		/// <summary>
		/// Visible by default; changing it invalidates the gauge.
		/// </summary>
		private bool _Visible = true;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected GaugeAnnotation(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets a Boolean indicating whether this annotation is rendered.
		/// </summary>
		[DefaultValue(true)]
		[LocalizedDescription("SR_GaugeAnnotation_Visible")]
		public virtual bool Visible
		{
			get
			{
				return this._Visible;
			}
			set
			{
				this._Visible = value;
				this.Invalidate();
			}
		}

		/// <summary>
		/// Creates a blueprint scene graph to be rendered.
		/// </summary>
		/// <param name="scene">Receives primitives</param>
		/// <param name="sourceRect">The dimensions of the area being rendered.</param>
		public abstract void Render(PrimitiveCollection scene, Rectangle sourceRect);
	}
}
