namespace Infragistics.UltraGauge.Resources
{
	using System.Drawing.Design;
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Defines collection of annotations to be rendered in the gauge.
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.GaugeAnnotationCollectionEditor, " + 
		AssemblyRef.GaugeDesignDll
		, typeof(UITypeEditor))]
	public class GaugeAnnotationCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public GaugeAnnotationCollection() : this( null )
		{
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public GaugeAnnotationCollection(IGaugeComponent gaugeComponent) : base( gaugeComponent )
		{
		}

		/// <summary>
		/// Returns or sets the annotation for the specified position.
		/// </summary>
		public virtual GaugeAnnotation this[int index]
		{
			get
			{
				// Returns null when the slot holds an item that is not a GaugeAnnotation.
				return this.GetItem( index ) as GaugeAnnotation;
			}
			set
			{
				// A null value is ignored by SetItem.
				this.SetItem( index, value );
			}
		}

		/// <summary>
		/// Adds an annotation.
		/// </summary>
		/// <param name="annotation">The annotation to add.</param>
		/// <returns>The position of the added annotation, or -1 if it is null.</returns>
		public virtual int Add( GaugeAnnotation annotation )
		{
			// A null annotation is not stored and -1 is returned.
			return this.AddItem( annotation );
		}
	}
}
