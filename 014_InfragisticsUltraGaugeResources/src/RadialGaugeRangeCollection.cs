using System;
using System.Drawing.Design;
using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A collection of RadialGaugeRange objects
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.RadialGaugeRangeCollectionEditor, " + AssemblyRef.GaugeDesignDll, typeof(UITypeEditor))]
	public class RadialGaugeRangeCollection : GaugeCollectionBase
	{
		/// <summary>
		/// This is the scale given to every range in the collection.
		/// </summary>
		private RadialGaugeScale _Scale;

		/// <summary>
		/// Creates a new instance of the <see cref="RadialGaugeRangeCollection"/> object.
		/// </summary>
		public RadialGaugeRangeCollection() : this(null)
		{
		}

		public RadialGaugeRangeCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		public virtual int Add(RadialGaugeRange range)
		{
			return this.AddItem(range);
		}

		/// <summary>
		/// Each added range takes the collection's current scale.
		/// </summary>
		protected override int AddItem(GaugeCollectionObject obj)
		{
			RadialGaugeRange range = obj as RadialGaugeRange;
			if (range != null)
				range.SetScale(this.Scale);
			return base.AddItem(obj);
		}

		public RadialGaugeRange this[int index]
		{
			get { return base.GetItem(index) as RadialGaugeRange; }
			set { this.SetItem(index, value); }
		}

		[Browsable(false)]
		public virtual RadialGaugeScale Scale
		{
			get { return _Scale; }
		}

		/// <summary>
		/// The new scale is pushed to every range already in the collection.
		/// </summary>
		internal void SetScale(RadialGaugeScale scale)
		{
			_Scale = scale;
			foreach (RadialGaugeRange range in this)
				range.SetScale(scale);
		}
	}
}
