using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Class used to specify the <i>appearance</i> of the labels that run along a RadialGauge.
	/// </summary>
	/// <remarks>
	/// <para class="body">There is an instance of the RadialGaugeScaleLabelsAppearance object associate each <see cref="RadialGaugeScale"/> object. It is a way for an application to customize the <i>appearance</i> of the scale values that will be displayed along the RadialGauge scale.</para>
	/// <para class="body">The RadialGaugeScaleLabelsAppearance object exposes properties that control the rendering of the individual labels corresponding to the scale values, for example the font used for the scale values and the format of the numbers displayed further. The RadialGaugeScaleLabelsAppearance object can be accessed using the RadialGaugeScale object associated with the RadialGauge.</para>
	/// </remarks>
	public class RadialGaugeScaleLabelsAppearance : GaugeScaleLabelsAppearance
	{
		/// <summary>
		/// Zero means no angle limit on the labels.
		/// </summary>
		private double _SpanMaximum;
		
		/// <summary>
		/// Creates an instance of the RadialGaugeScaleLabelsAppearance object.
		/// </summary>		
		public RadialGaugeScaleLabelsAppearance()
			: this(null)
		{
		}

		/// <summary>
		/// Creates an instance of the RadialGaugeScaleLabelsAppearance object associated with the specified IGaugeComponent.
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public RadialGaugeScaleLabelsAppearance(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			// Each appearance owns its own shadow; there is no setter, so it is replaced only
			// through Clone.
			_Shadow = new Shadow(gaugeComponent);
		}

		private RadialLabelOrientation _Orientation = RadialLabelOrientation.Outward;

		/// <summary>
		/// Specifies the orientation of the RadialGaugeScale labels.
		/// </summary>
		/// <remarks>
		/// <p class="body">Setting the Orientation property changes the orientation of which the gauge labels are displayed, an orientation of <b>Outward</b> has them orientated pointing away from the radial gauge, an orientation of <b>Inward</b> has them orientated pointing toward the RadialGauge and an orientation of <b>Horizontal</b> has them orientated horizontally across the gauge.</p>
		/// </remarks>
		[DefaultValue( RadialLabelOrientation.Outward )]
		public virtual RadialLabelOrientation Orientation
		{
			get { return _Orientation; }
			set { _Orientation = value; }
		}

		/// <summary>
		/// Specifies the restrictions when the RadialGaugeScale labels are forced to stay within a certain angle span.
		/// </summary>
		/// <remarks>
		/// <p class="body">The SpanMaximum allows you the ability to force a RadialGaugeScale's labels to stay within a certain span.  In other words this limits the amount of space that the labels can be automatically spaced across. This property is the Maximum the labels will be allowed to use before violating the span and showing using the frequency.  </p>
		/// Use the SpanMaximum property to set the maximum span measured in degrees that the labels will be able to use.  The default value is 0 degrees which will indicate that no restrictions on the angle used are in place. 
		/// </remarks>
		[DefaultValue( 0 )]
		public virtual double SpanMaximum
		{
			get { return _SpanMaximum; }
			set { _SpanMaximum = value; }
		}

		private Shadow _Shadow;

		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[LocalizedDescription( "SR_RadialGaugeScaleLabelsAppearance_Shadow" )]
		public virtual Shadow Shadow
		{
			get { return _Shadow; }
		}

		/// <summary>
		/// Returns a clone of the current RadialGaugeScaleLabelsAppearance instance
		/// </summary>		
		public override LabelAppearance Clone()
		{
			RadialGaugeScaleLabelsAppearance retValue = new RadialGaugeScaleLabelsAppearance( );
			retValue.Extent = Extent;
			if ( null != this.BrushElement )
				retValue.BrushElement = this.BrushElement.OnClone( ) as BrushElement;
			retValue.Orientation = this.Orientation;
			// Font is cloned so the copy owns its own font object; this line assumes Font is not
			// null.
			retValue.Font = this.Font.Clone( ) as System.Drawing.Font;
			retValue.PreTerminal = PreTerminal;
			retValue.PostInitial = PostInitial;
			retValue.FormatString = FormatString;
			retValue.Frequency = Frequency;
			retValue.SetComponent( GaugeComponent );
			// The shadow is cloned, not shared, so changing one label set's shadow does not alter
			// the other's.
			retValue._Shadow = this.Shadow.Clone( );
			retValue.SpanMaximum = SpanMaximum;
			return retValue;
		}
	}

}
