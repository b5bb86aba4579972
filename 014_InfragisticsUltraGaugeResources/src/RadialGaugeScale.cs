using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A section of linear scale that's rendered within a radial gauge.
	/// </summary>
	public class RadialGaugeScale : GaugeScale
	{
		#region Private Variables

		private double _StartAngle = 0;
		private double _EndAngle = 180;
		private RadialGaugeScaleTickmarkAppearance _MajorTickmarks;
		private RadialGaugeScaleTickmarkAppearance _MinorTickmarks;
		private RadialGaugeScaleLabelsAppearance _Labels;

		private double _InnerExtentStart = 75;
		private double _InnerExtentEnd = 75;
		private double _OuterExtent = 100;

		private bool _Visible = true;
		private Shadow _Shadow;

		private RadialGaugeMarkerCollection _Markers;
		private RadialGaugeRangeCollection _Ranges;

		#endregion // Private Variables

		#region Constructor

		/// <summary>
		/// Creates an instance of RadialGaugeScale.  This should never happen.
		/// </summary>
		public RadialGaugeScale()
			: this( null )
		{
		}

		/// <summary>
		/// Creates an instance of RadialGaugeScale.  This should never happen.
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public RadialGaugeScale( IGaugeComponent gaugeComponent )
			: base( gaugeComponent )
		{
			this.StrokeElement = new StrokeElement( gaugeComponent );
			_MajorTickmarks = new RadialGaugeScaleTickmarkAppearance( gaugeComponent );
			_MinorTickmarks = new RadialGaugeScaleTickmarkAppearance( gaugeComponent );
			_Labels = new RadialGaugeScaleLabelsAppearance( gaugeComponent );
			_Shadow = new Shadow( gaugeComponent );

			_Markers = new RadialGaugeMarkerCollection( gaugeComponent );
			this.Markers.SetScale( this );

			_Ranges = new RadialGaugeRangeCollection( gaugeComponent );
			this.Ranges.SetScale( this );
		}

		#endregion // Constructor

		#region Protected Properties

		/// <summary>
		/// The names of the properties in the order they are presented.
		/// </summary>
		protected override string[] SortedPropertyNames
		{
			get
			{
				return new string[] { "Scale", "StartAngle", "EndAngle", "InnerExtentStart", "InnerExtentEnd", "OuterExtent" };
			}
		}

		#endregion // Protected Properties

		#region Public Properties

		/// <summary>
		/// The angle at which this scale starts.  Measurements in degrees.
		/// </summary>
		[DefaultValue( 0d )]
		public virtual double StartAngle
		{
			get { return _StartAngle; }
			set { _StartAngle = value; }
		}

		/// <summary>
		/// The angle at which this scale ends.  Measurements in degrees.
		/// </summary>
		[DefaultValue( 180d )]
		public virtual double EndAngle
		{
			get { return _EndAngle; }
			set { _EndAngle = value; }
		}

		/// <summary>
		/// The Appearance for the major tickmarks.  Use this to set the length of the tickmarks or the frequency.
		/// </summary>
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public virtual RadialGaugeScaleTickmarkAppearance MajorTickmarks
		{
			get { return _MajorTickmarks; }
		}

		/// <summary>
		/// The Appearance for the minor tickmarks.  Use this to set the length of the tickmarks or the frequency.
		/// </summary>
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public virtual RadialGaugeScaleTickmarkAppearance MinorTickmarks
		{
			get { return _MinorTickmarks; }
		}

		/// <summary>
		/// The Appearance for the labels.  Use this to set the font for the labels or the frequency.
		/// </summary>
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public virtual RadialGaugeScaleLabelsAppearance Labels
		{
			get { return _Labels; }
		}

		/// <summary>
		/// The distance from the center point of the radial's to the start of the section.
		/// </summary>
		[DefaultValue( 75d )]
		public virtual double InnerExtentStart
		{
			get { return _InnerExtentStart; }
			set { _InnerExtentStart = value; }
		}

		/// <summary>
		/// The distance from the center point of the radial's to the end of the section.
		/// </summary>
		[DefaultValue( 75d )]
		public virtual double InnerExtentEnd
		{
			get { return _InnerExtentEnd; }
			set { _InnerExtentEnd = value; }
		}

		/// <summary>
		/// The distance from the center point of all of the radial to the start of the section.
		/// </summary>
		[DefaultValue( 100d )]
		public virtual double OuterExtent
		{
			get { return _OuterExtent; }
			set { _OuterExtent = value; }
		}

		/// <summary>
		/// The Appearance for the scale shadow.  Change this to render the scale differently.  Use this to set the surface and outline of the scale.
		/// </summary>
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[LocalizedDescription( "SR_RadialGaugeScale_Shadow" )]
		[PersistenceMode( PersistenceMode.InnerProperty )]				
		public virtual Shadow Shadow
		{
			get { return _Shadow; }
		}

		/// <summary>
		/// Clones this object.
		/// </summary>
		/// <returns></returns>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}

		/// <summary>
		/// Clones this component.
		/// </summary>
		/// <returns></returns>
		public virtual RadialGaugeScale Clone()
		{
			RadialGaugeScale rgs = new RadialGaugeScale();
			if ( this.BrushElement != null )
				rgs.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if ( this.StrokeElement != null )
				rgs.StrokeElement = this.StrokeElement.Clone();
			rgs.StartAngle = this.StartAngle;
			rgs.EndAngle = this.EndAngle;
			rgs.InnerExtentEnd = this.InnerExtentEnd;
			rgs.InnerExtentStart = this.InnerExtentStart;
			rgs.OuterExtent = this.OuterExtent;

			rgs.SetComponent( this.GaugeComponent );
			rgs.Key = this.Key;
			if ( this.Axis != null )
				rgs.Axis = this.Axis.OnClone() as Axis;
			rgs._MajorTickmarks = this.MajorTickmarks.Clone() as RadialGaugeScaleTickmarkAppearance;
			rgs._MinorTickmarks = this.MinorTickmarks.Clone() as RadialGaugeScaleTickmarkAppearance;
			rgs._Labels = this.Labels.Clone() as RadialGaugeScaleLabelsAppearance;
			rgs.Visible = this.Visible;
			rgs._Shadow = this.Shadow.Clone();

			rgs._Markers = this.Markers.Clone() as RadialGaugeMarkerCollection;
			rgs._Ranges = this.Ranges.Clone() as RadialGaugeRangeCollection;

			return rgs;
		}

		/// <summary>
		/// Gets or sets whether this section is visible.
		/// </summary>
		[DefaultValue( true )]
		public virtual bool Visible
		{
			get { return _Visible; }
			set { _Visible = value; }
		}
		 
		/// <summary>
		/// Markers are shapes, placed on the scale's arc to indicate a value.
		/// </summary>
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]		
		public virtual RadialGaugeMarkerCollection Markers
		{
			get { return _Markers; }
		}

		/// <summary>
		/// Ranges are colored sections, placed along the scale's arc.
		/// </summary>
		[LocalizedDescription( "SR_RadialGaugeScale_Ranges" )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		public virtual RadialGaugeRangeCollection Ranges
		{
			get { return _Ranges; }
		}

		#endregion

		#region Public Methods

		/// <summary>
		/// Overriden.  Returns a description of this section.
		/// </summary>
		/// <returns>A string describing this section.</returns>
		override public String ToString()
		{
			return "Scale: " + StartAngle + "-" + EndAngle + " degrees";
		}

		/// <summary>
		/// Sets the parent gauge component.
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent( gaugeComponent );
			if ( this.BrushElement != null )
				this.BrushElement.SetComponent( gaugeComponent );
			if ( this.StrokeElement != null )
				this.StrokeElement.SetComponent( gaugeComponent );
			this.Labels.SetComponent( gaugeComponent );
			this.MajorTickmarks.SetComponent( gaugeComponent );
			this.MinorTickmarks.SetComponent( gaugeComponent );
			if ( this.Axis != null )
				this.Axis.SetComponent( gaugeComponent );
			this.Shadow.SetComponent( gaugeComponent );
			this.Markers.SetComponent( gaugeComponent );
			this.Ranges.SetComponent( gaugeComponent );
		}

		#endregion // Public Methods

		#region Mapping

		/// <summary>
		/// Maps the linear value to a value within the arc according to the rules described by the Axis object.
		/// </summary>
		/// <param name="point">Point on the scale</param>
		/// <returns>Value corresponding to the injected point</returns>
		virtual public object MapInverse( Point point )
		{
			RadialGauge gauge = this.Gauge as RadialGauge;
			if ( gauge == null || this.Axis == null )
				return null;
			// The dial center, not the scale's own bounds, is the pivot, so a click is measured
			// against the same center the arc is drawn around.
			Point _DialCenter = Geometry.CenterOf( gauge.GetDialBounds() );
			double m = Geometry.RadianToDegree( Geometry.AngleFromSlope( Geometry.Slope( _DialCenter, point ) ) );

			// The function returns values in the range -90(actually -89.999) - 270
			// In order to determine the quadrant of the point relative to the gauge's dial
			// check point(x, y) values vs. the dial(x,y) values.
			//
			//		dial_x: +
			//		dial_y: +
			//	|	point: q1
			//		dial_x: -
			//		dial_y: + 
			//	|	point: q2
			//		dial_x: -
			//		dial_y: -
			//	|	point: q3
			//		dial_x: +
			//		dial_y: -
			//	|	point: q4
			//
			int quad;
			// A point exactly on the center's row or column falls through to quadrant 4 and keeps
			// the raw slope angle.
			if ( point.Y > _DialCenter.Y && point.X > _DialCenter.X )
				quad = 1;
			else if ( point.Y > _DialCenter.Y && point.X < _DialCenter.X )
				quad = 2;
			else if ( point.Y < _DialCenter.Y && point.X < _DialCenter.X )
				quad = 3;
			else
				quad = 4;

			switch ( quad )
			{
				// Left of center the slope angle points the opposite way, so 180 degrees are added
				// to land on the clicked side.
				case 2:
				case 3:
					m += 180;
					break;
			}

			m = Geometry.SimplifyAngle( m );
			double dStartAngle = Geometry.SimplifyAngle( this.StartAngle );
			double dEndAngle = Geometry.SimplifyAngle( this.EndAngle );

			// Equal simplified angles mean a full sweep, and an end below the start means the arc
			// crosses zero, so the end is pushed one turn forward to keep the arc contiguous.
			if ( dEndAngle <= dStartAngle )
			{
				dEndAngle += 360;
			}

			// Shift the angle by whole turns into the start..end window; if it still lies outside,
			// the point is off the arc and null is returned.
			while ( m < dStartAngle )
				m += 360;

			while ( m > dEndAngle )
				m -= 360;
			if ( m >= dStartAngle && m <= dEndAngle )
				return this.Axis.MapInverse( m, this.StartAngle, this.EndAngle );
			return null;
		}

		/// <summary>
		/// Maps the value to an angle according to the rules described by the Axis object.
		/// </summary>
		/// <param name="value">Value to be mapped.  Cannot extend/exceed the <paramref>Axis</paramref> area of the scale.</param>
		/// <returns>Angle the value points to.</returns>
		virtual public double Map( object value )
		{
			// Values outside the axis range give NaN rather than an angle beyond the arc, so
			// callers must check for NaN.
			if ( this.Axis != null && this.Axis.InsideRange( value ) )
				return this.Axis.Map( value, StartAngle, EndAngle );
			else
				return double.NaN;
		}

		#endregion // Mapping

		#region Scale Rendering

		/// <summary>
		/// Fills the scene graph for this gauge section.
		/// </summary>
		/// <param name="scene">The scene graph to fill.</param>
		/// <param name="gaugeBounds">The bounding rectangle for the gauge.</param>
		public override void FillSceneGraph( PrimitiveCollection scene, Rectangle gaugeBounds )
		{
			if ( !this.Visible )
				return;

			Arc arc;
			arc = new Arc();
			// OuterExtent is a percent of the gauge bounds; at the default 100 the arc fills the
			// bounds.
			arc.Bounds = Rectangle.Round( Geometry.PercentOfBounds( gaugeBounds, this.OuterExtent ) );
			arc.StartAngle = this.StartAngle;
			arc.EndAngle = this.EndAngle;
			// Inner extents are rescaled to percents of the arc's own bounds, e.g. 75 with
			// OuterExtent 100 stays 75, but with OuterExtent 50 becomes 150. An OuterExtent of
			// zero divides by zero here.
			arc.InnerExtentStart = this.InnerExtentStart / this.OuterExtent * 100;
			arc.InnerExtentEnd = this.InnerExtentEnd / this.OuterExtent * 100;
			arc.BrushElement = this.BrushElement;
			arc.StrokeElement = this.StrokeElement;
			// The shadow is added before the arc so the arc draws over it.
			scene.Add( this.Shadow.GetShadowPrimitive( arc ) );
			scene.Add( arc );

			foreach ( RadialGaugeRange range in this.Ranges )
			{
				// The scale is reassigned on every render so ranges added or cloned later still
				// map against this scale.
				range.SetScale( this );
				range.FillSceneGraph( scene, gaugeBounds );
			}

			{
				// All three arrays stay null when there is no axis, which skips tickmarks and
				// labels but still draws markers.
				Array majorTickmarks = null, minorTickmarks = null, majorLabels = null;

				if ( this.Axis != null )
				{
					majorTickmarks = this.Axis.GetTickmarkValues( MajorTickmarks.Frequency, MajorTickmarks.PostInitial, MajorTickmarks.PreTerminal );
					minorTickmarks = this.Axis.GetTickmarkValues( MinorTickmarks.Frequency, MinorTickmarks.PostInitial, MinorTickmarks.PreTerminal );
					majorLabels = this.Axis.GetTickmarkValues( Labels.Frequency, Labels.PostInitial, Labels.PreTerminal );

					// must be before tickmarks adjusted
					if ( Labels.BrushElement != null
						&& MathUtil.BetweenOrEqualTo( Labels.Extent, MajorTickmarks.StartExtent, MajorTickmarks.EndExtent ) )
					{
						// Where a label sits inside the major tick band, ticks at label values are
						// dropped so the label text is not overdrawn.
						majorTickmarks = ArrayUtil.Exclude( majorTickmarks, majorLabels );
					}

					// must be before tickmarks adjusted
					if ( Labels.BrushElement != null
						&& MathUtil.BetweenOrEqualTo( Labels.Extent, MinorTickmarks.StartExtent, MinorTickmarks.EndExtent ) )
					{
						minorTickmarks = ArrayUtil.Exclude( minorTickmarks, majorLabels );
					}

					// If the minor tickmarks are between the major ones... (size conflict) do not draw the minor tickmarks (they are within the major)
					if ( MajorTickmarks.BrushElement != null )
					{
						if ( MathUtil.BetweenOrEqualTo( MinorTickmarks.StartExtent, MajorTickmarks.StartExtent, MajorTickmarks.EndExtent )
							|| MathUtil.BetweenOrEqualTo(MinorTickmarks.EndExtent, MajorTickmarks.StartExtent, MajorTickmarks.EndExtent) )
						{
							// Minor ticks overlapping the major band are removed at major
							// positions so the wider major tick is not doubled.
							minorTickmarks = ArrayUtil.Exclude( minorTickmarks, majorTickmarks );
						}
					}

					// Minor ticks go in first so major ticks and labels paint on top of them.
					this.MinorTickmarks.FillSceneGraph( scene, this, gaugeBounds, minorTickmarks );
					this.MajorTickmarks.FillSceneGraph( scene, this, gaugeBounds, majorTickmarks );
					this.RenderLabels( scene, gaugeBounds, majorLabels );
				}

				for ( int i = 0; i < Markers.Count; i++ )
				{
					if ( Markers[ i ].Visible )
					{
						// Like ranges, markers are rebound to this scale each render; invisible
						// markers are skipped entirely.
						Markers[ i ].SetScale( this );
						Markers[ i ].FillSceneGraph( scene, gaugeBounds );
					}
				}
			}
		}

		private void RenderLabels( PrimitiveCollection scene, Rectangle dialBounds, Array majorLabelValues )
		{
			// Invalidated array handled through null check
			if ( null != majorLabelValues && 1 == majorLabelValues.Rank )
			{
				RectangleF dialLabelBounds = Geometry.PercentOfBounds( dialBounds, this.Labels.Extent );
				PointF dialCenter = Geometry.CenterOf( dialBounds );

				Hashtable environment = new Hashtable();

				// f( x ) = ( x^2 / a^2 ) + ( y^2 / b^2 )
				//  a = semi-major axis (along the x-axis)
				//	b = semi-minor axis (along the y-axis)
				// [0] is x / [1] is y
				//	if a = [0] and b = [1], then ( [0]^2 / a^2 ) + ( [1]^2 / b^2 ) = 1
				double b = dialBounds.Height / 2d;
				double a = dialBounds.Width / 2d;
				double bSq = Math.Pow( b, 2 );
				// This term is the squared eccentricity of the dial ellipse: zero for a circular
				// dial, e.g. width 200 and height 100 give 1 - 2500/10000 = 0.75.
				double unitCircleAdjustValue = 1 - ( bSq / Math.Pow( a, 2 ) );

				for ( int i = 0; i < majorLabelValues.Length; i++ )
				{
					object majorLabelValue;
					// The label value is published as DATA_VALUE so the format string can
					// reference it.
					environment[ "DATA_VALUE" ] = majorLabelValue = majorLabelValues.GetValue( i );
					double _Angle = this.Axis.Map( majorLabelValue, this.StartAngle, this.EndAngle );

					double _RadiansAngle = Geometry.DegreeToRadian( _Angle );
					float cx = (float) Math.Cos( _RadiansAngle );
					float cy = (float) Math.Sin( _RadiansAngle );

					Point p = Point.Round( Geometry.EllipsePointAlternate(
						_RadiansAngle,
						unitCircleAdjustValue,
						dialCenter,
						b,
						Labels.Extent ) );

					Text t = new Text();
					t.Font = Labels.Font;
					t.TextString = LabelFormatter.ReplaceKeywords( this.GaugeComponent, environment, Labels.FormatString );
					t.BrushElement = Labels.BrushElement;

					// Distance from the center to the dial edge along this angle; SpanMaximum is a
					// percent of it, e.g. length 100 and SpanMaximum 20 allow a 20 pixel span.
					double length = Math.Sqrt(
						Math.Pow( dialBounds.Width / 2d * cx, 2 ) + Math.Pow( dialBounds.Height / 2d * cy, 2 ) );

					double valLabelSpanWidth = length * ( Labels.SpanMaximum / 100 );
					double valLabelSpanHeight;

					switch ( Labels.Orientation )
					{
						case RadialLabelOrientation.Angular:
							// Angular labels follow the radius, so only the width along it is
							// limited.
							valLabelSpanHeight = Double.MaxValue;
							t.RotationAngle = _Angle;
							break;
						case RadialLabelOrientation.Outward:
							valLabelSpanHeight = valLabelSpanWidth;
							valLabelSpanWidth = Double.MaxValue;
							// Half a degree either side gives a chord whose slope approximates the
							// ellipse tangent at the label.
							PointF ptLeftSlope = Geometry.EllipsePointAlternate( Geometry.DegreeToRadian( _Angle - 0.5 ),
								unitCircleAdjustValue, dialCenter, b, Labels.Extent );
							PointF ptRightSlope = Geometry.EllipsePointAlternate( Geometry.DegreeToRadian( _Angle + 0.5 ),
								unitCircleAdjustValue, dialCenter, b, Labels.Extent );
							double sl = ( ptRightSlope.Y - ptLeftSlope.Y ) / ( ptRightSlope.X - ptLeftSlope.X );
							double n = Geometry.SimplifyAngle( Geometry.RadianToDegree( Geometry.AngleFromSlope( sl ) ) );
							double m = Geometry.SimplifyAngle( _Angle );
							// Labels on the 0..180 side are turned by 180 degrees so their text
							// does not appear upside down.
							if ( m > 0 && m < 180 )
								t.RotationAngle = n + 180;
							else
								t.RotationAngle = n;
							break;
						default:
							valLabelSpanHeight = valLabelSpanWidth;
							break;
					}
					// adjust the rotation of the label by the set rotation angle
					t.RotationAngle += Labels.RotationAngle;
					// A SpanMaximum of zero or less disables shrinking the font to fit the span.
					if ( Labels.SpanMaximum > 0 )
						t.Font = Platform.ScaleFontDown( t.TextString, t.Font, new SizeF( (float) valLabelSpanWidth, (float) valLabelSpanHeight ) );

					SizeF metrics = Platform.GetStringSizePixels( t.TextString, t.Font );
					// The label bounds are centered on the ellipse point, measured with the final,
					// possibly reduced, font.
					t.Bounds = Rectangle.Round( new RectangleF( p.X - metrics.Width / 2, p.Y - metrics.Height / 2, metrics.Width, metrics.Height ) );
					t.Element = Labels;
					scene.Add( Labels.Shadow.GetShadowPrimitive( t ) );
					scene.Add( t );
				}
			}
		}

		#endregion // Scale Rendering
	}
}
