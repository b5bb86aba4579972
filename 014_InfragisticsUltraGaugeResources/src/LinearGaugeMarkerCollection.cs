using System;
using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Defines a collection of <see cref="LinearGaugeMarker"/> instances.
	/// </summary>
	/// <seealso cref="LinearGaugeMarker"/>
	[System.ComponentModel.Editor(@"Infragistics.UltraGauge.Resources.Editor.LinearGaugeMarkerCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
	public class LinearGaugeMarkerCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Initializes a new <see cref="LinearGaugeMarkerCollection"/>.
		/// </summary>
		public LinearGaugeMarkerCollection() : this(null) {  }

		/// <summary>
		/// Initializes a new <see cref="LinearGaugeMarkerCollection"/>
		/// </summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		public LinearGaugeMarkerCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent) {  }

		/// <summary>
		/// Adds a <see cref="LinearGaugeMarker"/> instance to the collection.
		/// </summary>
		/// <param name="marker">The <see cref="LinearGaugeMarker"/> instance to add.</param>
		/// <returns>The index at which the object was added in the collection.</returns>
		public virtual int Add(LinearGaugeMarker marker) 
		{
			return this.AddItem(marker);
		}

		/// <summary>
		/// Overriden. Adds a <see cref="GaugeCollectionObject"/> instances to the collection.
		/// </summary>
		/// <param name="obj">A <see cref="GaugeCollectionObject"/> instance to add to the collection.</param>
		/// <returns>The index at which the object was added in the collection.</returns>
		protected override int AddItem(GaugeCollectionObject obj)
		{
			LinearGaugeMarker marker = obj as LinearGaugeMarker;
			if (marker != null)
			{
				// The marker is bound to the scale before it joins the collection, so markers
				// added later still find their axis.
				marker.SetScale(this.Scale);
			}
			return base.AddItem (obj);
		}
		/// <summary>
		/// Gets or sets the <see cref="LinearGaugeMarker"/> at a specified index.
		/// </summary>
		public new LinearGaugeMarker this[int index] 
		{
			get { return this.GetItem(index) as LinearGaugeMarker; }
			// SetItem bypasses AddItem, so a marker placed by index is not bound to this
			// collection's scale.
			set { this.SetItem(index, value); }
		}

		/// <summary>
		/// Gets the <see cref="LinearGaugeScale"/> instance.
		/// </summary>
		[Browsable(false)]
		public virtual LinearGaugeScale Scale { get { return this._Scale; } }
		
		#region Privates
		
		internal void SetScale(LinearGaugeScale scale) 
		{
			this._Scale = scale;
			// Rebinding every marker keeps them in step when the collection moves to another
			// scale.
			foreach(LinearGaugeMarker marker in this) 
			{
				marker.SetScale(scale);
			}
		}
		
		private LinearGaugeScale _Scale;

		#endregion
	}
}
