using System;
using System.ComponentModel;

using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Collection of radial scale objects.
	/// </summary>
	[ Editor( "Infragistics.UltraGauge.Resources.Editor.RadialGaugeScaleCollectionEditor, " + AssemblyRef.GaugeDesignDll, typeof( System.Drawing.Design.UITypeEditor ) ) ]
	public class RadialGaugeScaleCollection : GaugeCollectionBase
	{
		private RadialGauge _Gauge = null;

		/// <summary>
		/// Constructor.
		/// </summary>
		public RadialGaugeScaleCollection( ) : this( null )
		{
		}

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="gaugeComponent">Reference to the gauge that owns this collection.</param>
		public RadialGaugeScaleCollection( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
		}

		/// <summary>
		/// Adds a scale object to the collection.
		/// </summary>
		/// <param name="scale">The scale to add.</param>
		/// <returns>Index of the newly added scale item.</returns>
		public virtual int Add( RadialGaugeScale scale )
		{
			return this.AddItem( scale );
		}

		/// <summary>
		/// Every scale added gets this collection's gauge, which MapInverse needs.
		/// </summary>
		protected override int AddItem( GaugeCollectionObject obj )
		{
			RadialGaugeScale item = obj as RadialGaugeScale;
			if ( null != item )
				item.SetGauge( this.Gauge );

			return base.AddItem( obj );
		}

		/// <summary>
		/// Returns a RadialGaugeScale element at the given index.
		/// </summary>
		public RadialGaugeScale this[ int index ]
		{
			get { return this.GetItem( index ) as RadialGaugeScale; }
			set { if ( null != value ) value.SetGauge( this.Gauge ); this.SetItem( index, value ); }
		}

		/// <summary>
		/// Returns the radial gauge that owns this collection.
		/// </summary>
		[ Browsable( false ) ]
		public virtual RadialGauge Gauge
		{
			get { return this._Gauge; }
		}

		// Sets the owner gauge of this collection and of its scales.
		internal void SetGauge( RadialGauge gauge )
		{
			this._Gauge = gauge;

			foreach ( RadialGaugeScale scale in this )
				scale.SetGauge( gauge );
		}
	}
}
