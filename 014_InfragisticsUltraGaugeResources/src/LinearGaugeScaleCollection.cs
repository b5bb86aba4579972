using System;
using System.ComponentModel;

using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Collection of linear scale objects.
	/// </summary>
	[ Editor( "Infragistics.UltraGauge.Resources.Editor.LinearGaugeScaleCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof( System.Drawing.Design.UITypeEditor ) ) ]
	public class LinearGaugeScaleCollection : GaugeCollectionBase
	{		
		#region Private Vars

		private LinearGauge _Gauge = null;

		#endregion // Private Vars
		
		#region Constructor

		// When deserializing call the default constructor and we'll initialize everything
		// there since the constructor will get called after constructing the parent element
		// and everything will be connected up together then.
		// 
		/// <summary>
		/// Constructor.
		/// </summary>
		public LinearGaugeScaleCollection( ) : this( null )
		{
		}

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="gaugeComponent">Reference to the gauge that owns this collection.</param>
		public LinearGaugeScaleCollection( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{			
		}
		
		#endregion // Constructor

		#region Add
		
		/// <summary>
		/// Adds a scale object to the collection.
		/// </summary>
		/// <param name="scale">The scale to add.</param>
		/// <returns>Index of the newly added scale item.</returns>
		public virtual int Add( LinearGaugeScale scale )
		{
			return this.AddItem( scale );
		}

		#endregion // Add

		#region AddItem

		// Made LinearGaugeScale object always have a gauge reference as the LinearGaugeScale 
		// object requires that.
		//
		/// <summary>
		/// Overrides AddItem		
		/// </summary>
		/// <param name="obj">The item to add.</param>
		/// <returns>Index of the newly added item.</returns>
		protected override int AddItem( GaugeCollectionObject obj )
		{
			// Every scale added gets this collection's gauge, because GetScaleBounds,
			// FillSceneGraph and Map all return nothing without a LinearGauge. Items of other
			// types are passed on to the base class unchanged.
			LinearGaugeScale item = obj as LinearGaugeScale;
			if ( null != item )
				item.SetGauge( this.Gauge );

			return base.AddItem( obj );
		}

		#endregion // AddItem

		#region Indexer (Item)

		/// <summary>
		/// Returns a LinearGaugeScale element at the given index. 
		/// </summary>
		public LinearGaugeScale this[ int index ]
		{
			get
			{
				return this.GetItem( index ) as LinearGaugeScale;
			}
			set
			{
				// Scales placed through the indexer go through SetItem, not AddItem, so their gauge
				// is set here.
				if ( null != value )
					value.SetGauge( this.Gauge );
				this.SetItem( index, value );
			}
		}

		/// <summary>
		/// Returns the linear gauge that owns this collection.
		/// </summary>
		[ 
		Browsable( false ) 
		]
		public virtual LinearGauge Gauge
		{ 
			get
			{
				return this._Gauge;
			}
		}

		// Sets the owner gauge of this collection and of its scales.
		// 
		internal void SetGauge( LinearGauge gauge )
		{
			// The gauge is stored before the scales are updated, so scales added later through
			// AddItem get the same owner.
			this._Gauge = gauge;

			foreach ( LinearGaugeScale scale in this )
				scale.SetGauge( gauge );
		}

		#endregion // Indexer (Item)
	}
}
