namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Defines a collection of <see cref="Gauge"/> instances.
	/// </summary>
	[System.ComponentModel.Editor(@"Infragistics.UltraGauge.Resources.Editor.GaugeCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
	public class GaugeCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Initializes a new <see cref="GaugeCollection"/>
		/// </summary>
		public GaugeCollection() : this(null) { }

		/// <summary>
		/// Initializes a new <see cref="GaugeCollection"/>
		/// </summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		public GaugeCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent) {  }
		
		/// <summary>
		/// Adds a <see cref="Gauge"/> instance to the collection.
		/// </summary>
		/// <param name="gauge">The <see cref="Gauge"/> instance to add.</param>
		/// <returns>The index at which the <paramref name="gauge"/> instance was added.</returns>
		public virtual int Add(Gauge gauge) 
		{
			// AddItem is virtual on the base, so a subclass override such as the marker
			// collection's runs here too.
			return this.AddItem(gauge);
		}

		/// <summary>
		/// Gets or sets a <see cref="Gauge"/> at a specific index.
		/// </summary>
		public new Gauge this[int index] 
		{
			// The "as" cast yields null instead of throwing when the stored item is not a Gauge.
			get { return GetItem(index) as Gauge; }
			// Any GaugeCollectionObject reaches SetItem here, so the getter may later return null
			// for that slot.
			set { SetItem(index, value); }
		}
	}
}
