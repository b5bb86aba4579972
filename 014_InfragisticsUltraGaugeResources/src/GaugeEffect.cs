namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Abstract base class for all gauge effects such as <see cref="ShadowGaugeEffect"/>
	/// </summary>
	public abstract class GaugeEffect : GaugeCollectionObject
	{
		/// <summary>
		/// Enabled by default; changing it does not invalidate the gauge.
		/// </summary>
		private bool _Enabled = true;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected GaugeEffect(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets a Boolean indicating whether the effect will be applied to those primitives enclosed within the scene. The default value is true.
		/// </summary>
		[DefaultValue(true)]
		[LocalizedDescription("SR_GaugeEffect_Enabled")]
		public virtual bool Enabled
		{
			get
			{
				return this._Enabled;
			}
			set
			{
				this._Enabled = value;
			}
		}

		/// <summary>
		/// Applies the effect to primitives within the scene. In some cases, this may cause
		/// primitives to be added/removed/modified within the scene.
		/// </summary>
		/// <param name="scene"></param>
		public abstract void Apply(PrimitiveCollection scene);
	}
}
