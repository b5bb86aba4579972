using System;
using System.Drawing.Design;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Contains collection of <see cref="BrushElement"/> objects.
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.BrushElementCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(UITypeEditor))]
	public class BrushElementCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Initializes a new instance of the <see cref="BrushElementCollection"/> class.
		/// </summary>
		public BrushElementCollection() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="BrushElementCollection"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		public BrushElementCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Adds an element to the current collection.
		/// </summary>
		/// <param name="brushElement"><see cref="BrushElement"/> to be added to the collection.</param>
		/// <returns>The index at which the <paramref name="brushElement"/> parameter was added.</returns>
		public virtual int Add(BrushElement brushElement)
		{
			// The index comes from AddItem; no sorting or reordering happens here.
			return this.AddItem(brushElement);
		}

		/// <summary>
		/// Gets or sets the <see cref="BrushElement"/> in the collection at the specified index.
		/// </summary>
		public BrushElement this[int index] { get { return GetItem(index) as BrushElement; } set { this.SetItem(index, value); } }
	}
}
