namespace Infragistics.UltraGauge.Resources
{
	using System.Drawing.Design;
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;


	/// <summary>
	/// Defines collection of effects to be applied to the gauge.
	/// </summary>
	[Editor( "Infragistics.UltraGauge.Resources.Editor.GaugeEffectCollectionEditor, " + 
		AssemblyRef.GaugeDesignDll
		, typeof( UITypeEditor ) )]
	public class GaugeEffectCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Initializes an instance of the <see cref="GaugeEffectCollection"/> class
		/// </summary>
		public GaugeEffectCollection() : this( null )
		{
		}

		/// <summary>
		/// Initializes an instance of the <see cref="GaugeEffectCollection"/> class
		/// </summary>
		public GaugeEffectCollection( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
		}

		/// <summary>
		/// Returns or sets the effect for the specified position.
		/// </summary>
		public virtual GaugeEffect this[ int index ]
		{
			get
			{
				// Returns null when the slot holds an item that is not a GaugeEffect.
				return this.GetItem( index ) as GaugeEffect;
			}
			set
			{
				// A null value is ignored by SetItem.
				this.SetItem( index, value );
			}
		}

		/// <summary>
		/// Adds an effect.
		/// </summary>
		/// <param name="effect">The effect to add.</param>
		/// <returns>The position of the added effect, or -1 if it is null.</returns>
		public virtual int Add( GaugeEffect effect )
		{
			// A null effect is not stored and -1 is returned.
			return this.AddItem( effect );
		}
	}
}
