/*
 * Holds LinearGaugeRange objects for one LinearGaugeScale and keeps every held range pointed at
 * that scale. Add goes through the AddItem override, which hands the collection's current scale to
 * the range before the base class stores it. SetScale later pushes a new scale to all ranges
 * already held, so ranges added before the scale is known are updated then.
 */
using System;
using System.Drawing.Design;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A collection of LinearGaugeRange objects
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.LinearGaugeRangeColletionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(UITypeEditor))]
	public class LinearGaugeRangeCollection : GaugeCollectionBase
	{
		#region Private Members

		/// <summary>
		/// Scale shared by the ranges in this collection; it stays null until SetScale is called.
		/// </summary>
		private LinearGaugeScale _Scale;

		#endregion Private Members

        /// <summary>
        /// Creates a new instance of the <see cref="LinearGaugeRangeCollection"/> object.
        /// </summary>
        public LinearGaugeRangeCollection() : this(null)
        {

        }
		public LinearGaugeRangeCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}			

		#region Public methods

		public virtual int Add(LinearGaugeRange range)
		{
			return this.AddItem(range);
		}

		protected override int AddItem(GaugeCollectionObject obj)
		{
			LinearGaugeRange range = obj as LinearGaugeRange;
			// An object that is not a LinearGaugeRange skips the scale assignment but is still
			// passed to the base class.
			if (range != null)
				range.SetScale(this.Scale);
			return base.AddItem(obj);
		}	
		#endregion //Public methods

		#region Indexer

		public LinearGaugeRange this[int index]
		{
			get
			{
				// The as cast yields null when the stored item is not a LinearGaugeRange.
				return base.GetItem(index) as LinearGaugeRange;
			}

			set
			{
				this.SetItem(index, value);
			}
		}

		#endregion //Indexer

		#region Scale

		[Browsable(false)]
		public virtual LinearGaugeScale Scale
		{
			get
			{
				return _Scale;
			}
		}

		/// <summary>
		/// Replaces the stored scale and reassigns it to each range already held; ranges added
		/// afterwards get it in AddItem.
		/// </summary>
		internal void SetScale(LinearGaugeScale scale)
		{
			_Scale = scale;
			foreach (LinearGaugeRange range in this)
				range.SetScale(scale);
		}

		#endregion //Scale
	}
}
