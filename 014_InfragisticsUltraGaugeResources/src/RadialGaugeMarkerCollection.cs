/*
 * Holds RadialGaugeMarker objects for one RadialGaugeScale and keeps every held marker's scale in
 * step with the collection's. Add and any other path into AddItem give the marker the collection's
 * current scale before the base class stores it. SetScale replaces that scale and reassigns it to
 * all markers already held, so the order of adding and setting the scale does not matter in the
 * end. FromKey and the indexer use as casts, so they return null for a stored item of another
 * type.
 */
using System;
using System.Drawing.Design;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
    /// <summary>
    /// Collection of <see cref="RadialGaugeMarker"/> objects
    /// </summary>
    [Editor("Infragistics.UltraGauge.Resources.Editor.RadialGaugeMarkerCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(UITypeEditor))]
    public class RadialGaugeMarkerCollection: GaugeCollectionBase
    {
        /// <summary>
        /// Scale handed to each marker; null until SetScale is called.
        /// </summary>
        private RadialGaugeScale _Scale;

        /// <summary>
        /// Creates a new instance of the <see cref="RadialGaugeMarkerCollection"/> object
        /// </summary>
        public RadialGaugeMarkerCollection() : this(null)
        {

        }
		public RadialGaugeMarkerCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
        {
        }

        #region Public Methods
		/// <summary>
		/// Adds a <see cref="RadialGaugeMarker"/> to collection
		/// </summary>
		public virtual int Add( RadialGaugeMarker marker )
		{
			return this.AddItem( marker );
		}


		/// <summary>
		/// Hides the base FromKey and casts its result; the as cast gives null if the item found is
		/// not a RadialGaugeMarker.
		/// </summary>
		public new virtual RadialGaugeMarker FromKey( string key )
		{
			return base.FromKey( key ) as RadialGaugeMarker;
		}

       	/// <summary>
		/// Adds a <see cref="RadialGaugeMarker"/> item
		/// </summary>
		protected override int AddItem( GaugeCollectionObject obj )
		{
			RadialGaugeMarker marker = obj as RadialGaugeMarker;

			// Only RadialGaugeMarker instances are given the scale; other objects still reach the
			// base class.
			if ( marker != null )
				marker.SetScale( this.Scale );

			return base.AddItem( obj );
		}
				#endregion //Public Methods

        #region Indexer

        public RadialGaugeMarker this[int index]
        {
            get
            {
                return base.GetItem(index) as RadialGaugeMarker;
            }

            set
            {
                this.SetItem(index, value);
            }
        }

        #endregion //Indexer

        #region Scale

        [Browsable(false)]
        public virtual RadialGaugeScale Scale
        {
            get
            {
                return _Scale;
            }
        }

        /// <summary>
        /// Stores the scale and reassigns it to every marker already in the collection; markers
        /// added later receive it through AddItem.
        /// </summary>
        internal void SetScale(RadialGaugeScale scale)
        {
            _Scale = scale;
            foreach (RadialGaugeMarker marker in this)
                marker.SetScale(scale);
        }

        #endregion //Scale
	}
}
