using System;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A custom collection used for the system to maintain a collection of <see cref="Axis"/> objects.
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.ScaleCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
	public class AxisCollection : GaugeCollectionBase
	{
		#region Constructor
		/// <summary>
		/// Initializes a new instance of <see cref="AxisCollection"/>
		/// </summary>
		public AxisCollection() : this(null) { }

		/// <summary>
		/// Initializes a new instance of <see cref="AxisCollection"/>
		/// </summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> object the collection can use to notify of changes.</param>
		public AxisCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}
		#endregion //Constructor

		#region Base Class Overrides

		#region Add
		/// <summary>
		/// Adds an item to the collection.
		/// </summary>
		/// <param name="axis">An instance of an <see cref="Axis"/> object to be added to the collection.</param>
		/// <returns>The index of the newly added item.</returns>
		public virtual int Add(Axis axis)
		{
			// The index returned is the position reported by the base collection.
			return this.AddItem(axis);
		}
		#endregion //Add

		#endregion //Base Class Overrides

		#region this

		/// <summary>
		/// Returns or sets an <see cref="Axis"/> object at the specified index.
		/// </summary>
		public Axis this[int index]
		{
			// The getter returns null when the stored item is not an Axis.
			get
			{
				return this.GetItem(index) as Axis;
			}
			// Assignment is delegated to the base class, which can notify the owning gauge
			// component.
			set
			{
				this.SetItem(index, value);
			}
		}
		#endregion //this
	}
}
