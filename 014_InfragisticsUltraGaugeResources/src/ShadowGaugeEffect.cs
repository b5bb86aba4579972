namespace Infragistics.UltraGauge.Resources
{
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Gauge effect used to add dropshadows to a gauge, metric, panel or to a collection of primitives.
	/// </summary>
	public class ShadowGaugeEffect : GaugeEffect
	{
		private Shadow _Shadow;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public ShadowGaugeEffect() : this( null )
		{
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public ShadowGaugeEffect( IGaugeComponent gaugeComponent )
			:
			base( gaugeComponent )
		{
			this._Shadow = new Shadow( gaugeComponent );
		}

		/// <summary>
		/// Creates a drop shadow for each PrimitiveShape within this collection 
		/// and inserts it before that shape.
		/// </summary>
		/// <param name="scene">The primitives to shadow.</param>
		public override void Apply( PrimitiveCollection scene )
		{
			if ( scene == null )
				return;

			// scene.Count is read on every pass, so it includes the shadows inserted so far.
			for ( int i = 0; i < scene.Count; i++ )
			{
				PrimitiveShape shape = scene[ i ] as PrimitiveShape;

				// Shapes without a brush get no shadow.
				if ( shape != null
					&& shape.BrushElement != null )
				{
					Primitive prim = this.Shadow.GetShadowPrimitive( shape );
					if ( prim != null )
					{
						scene.InsertBefore( prim, shape );
						// The insert moves the shape to i + 1; this step and the loop's own step
						// go past it, so the new shadow is never shadowed again.
						i++; // Skip past the shape we just shadowed
					}
				}
			}
		}

		/// <summary>
		/// Returns a Shadow object defining appearance settings for the shadow effect.
		/// </summary>
		[LocalizedDescription("SR_ShadowGaugeEffect_Shadow")]
		public virtual Shadow Shadow
		{
			get
			{
				return this._Shadow;
			}
			set
			{
				this._Shadow = value;
			}
		}

		/// <summary>
		/// Clones this instance.
		/// </summary>
		public virtual ShadowGaugeEffect Clone()
		{
			ShadowGaugeEffect clone = new ShadowGaugeEffect();
			clone.Enabled = this.Enabled;
			clone.Key = this.Key;
			// Throws if Shadow was set to null.
			clone.Shadow = this.Shadow.Clone();
			clone.SetComponent( this.GaugeComponent );

			return clone;
		}

		/// <summary>
		/// Clones this object.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
	}
}
