namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.ComponentModel;

	/// <summary>
	/// <para>Defines behavior that is common between objects in a <see cref="GaugeCollectionBase"/>.</para>
	/// <para>As a convenience, objects of this type will automatically host themselves when added to a <see cref="GaugeCollectionBase"/>.</para>
	/// </summary>
	public abstract class GaugeCollectionObject : GaugeAppearanceObject, ICloneable
	{
		/// <summary>
		/// Null by default; keys are not checked for uniqueness, and FromKey returns the first
		/// match.
		/// </summary>
		private String _Key;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected GaugeCollectionObject(IGaugeComponent gaugeComponent)
				: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets a String used to represent this object.
		/// </summary>
		[DefaultValue(null)]
		[LocalizedDescription("SR_GaugeCollectionObject_Key")]
		public virtual String Key
		{
			get
			{
				return this._Key;
			}
			set
			{
				this._Key = value;
			}
		}

		/// <summary>
		/// Explicit so callers go through OnClone, which each concrete type overrides to return its
		/// own typed copy.
		/// </summary>
		object ICloneable.Clone()
		{
			return this.OnClone();
		}

		/// <summary>
		/// Creates a copy of this object.
		/// </summary>
		protected internal abstract GaugeCollectionObject OnClone();
	}
}
