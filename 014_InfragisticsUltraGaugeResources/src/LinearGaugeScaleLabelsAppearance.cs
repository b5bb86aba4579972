using System.Drawing;
using System.Drawing.Design;
using System.ComponentModel;

using Infragistics.Shared;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// LinearGaugeScaleLabelsAppearance element.
	/// </summary>
	public class LinearGaugeScaleLabelsAppearance : GaugeScaleLabelsAppearance
	{
		#region Private Vars

		private Shadow _Shadow;

		#endregion // Private Vars
		
		#region Constructor

		// When deserializing call the default constructor and we'll initialize everything
		// there since the constructor will get called after constructing the parent element
		// and everything will be connected up together then.
		// 
		/// <summary>
		/// Constructor.
		/// </summary>
		public LinearGaugeScaleLabelsAppearance( ) : this( null )
		{
		}

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="gaugeComponent">Reference to the gauge that owns this element.</param>
		public LinearGaugeScaleLabelsAppearance( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
			// Unlike the rest of the appearance, the shadow is built in this class, so
			// SetComponent and Clone must handle it here as well.
			_Shadow = new Shadow( gaugeComponent );
		}
		
		#endregion // Constructor

		#region Shadow

		/// <summary>
		/// Return the shadow appearance of the labels which are part of the scale.
		/// </summary>
		[ 
		DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content ),
		LocalizedDescription("SR_LinearGaugeScaleLabelsAppearance_Shadow"),
		Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty )
		]
		public virtual Shadow Shadow
		{
			get
			{
				return this._Shadow;
			}
		}
		
		#endregion // Shadow

		#region ZPosition

		/// <summary>
		/// The default BelowMarkers matches the check LinearGaugeScale makes before it draws
		/// labels.
		/// </summary>
		private LinearTickmarkZPosition _ZPosition = LinearTickmarkZPosition.BelowMarkers;

		/// <summary>
		/// Defines whether the labels are rendered below the markers of the scale.
		/// </summary>
		[ DefaultValue( LinearTickmarkZPosition.BelowMarkers ), LocalizedDescription( "SR_LinearGaugeScaleLabelsAppearance_ZPosition" ) ]
		public virtual LinearTickmarkZPosition ZPosition
		{
			get
			{
				return this._ZPosition;
			}
			set
			{
				this._ZPosition = value;
			}
		}
		#endregion // ZPosition
		
		#region Clone

		/// <summary>
		/// Returns a clone of this element instance.
		/// </summary>
		/// <returns>A cloned LinearGaugeScaleLabelsAppearance element instance.</returns>
		public override LabelAppearance Clone( )
		{
			LinearGaugeScaleLabelsAppearance clone = new LinearGaugeScaleLabelsAppearance( );

			clone.Extent = this.Extent;

			if ( null != this.BrushElement )
				clone.BrushElement = this.BrushElement.OnClone( ) as BrushElement;

			clone.RotationAngle = this.RotationAngle;

			// The font is cloned so that the clone and the original never share one Font instance.
			// This line throws if Font is null.
			clone.Font = this.Font.Clone( ) as Font;

			clone.FormatString = this.FormatString;
			clone.Frequency = this.Frequency;

			// The component is set before the shadow is replaced by a clone, so the shadow set up
			// by the constructor also receives the component.
			clone.SetComponent( this.GaugeComponent );
			clone._Shadow = this.Shadow.Clone( );

			clone.ZPosition = this.ZPosition;

			return clone;
		}

		#endregion // Clone

		#region SetComponent

		/// <summary>
		/// Sets the owner component to this element and its child elements.
		/// </summary>
		/// <param name="gaugeComponent">Reference to the gauge that owns this element.</param>
		public override void SetComponent( IGaugeComponent gaugeComponent )
		{
			base.SetComponent( gaugeComponent );
			// The shadow is a child element, so it must follow the owner component along with this
			// appearance.
			this.Shadow.SetComponent( gaugeComponent );
		}
		
		#endregion // SetComponent
	}
}
