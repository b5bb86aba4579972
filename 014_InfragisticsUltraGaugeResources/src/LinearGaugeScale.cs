using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Windows.Forms;

using System.Xml.XPath;
using System.Xml.Xsl;

using Infragistics.Win.UltraWinGauge;
using Infragistics.Shared;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// LinearGaugeScale element.
	/// </summary>
	public class LinearGaugeScale : GaugeScale
	{
		#region Private vars

		private double _StartExtent = 0.0;
		private LinearGaugeScaleTickmarkAppearance _MajorTickmarks;
		private LinearGaugeScaleTickmarkAppearance _MinorTickmarks;
		private LinearGaugeScaleLabelsAppearance _Labels;
		private LinearGaugeMarkerCollection _Markers;
		private LinearGaugeRangeCollection _Ranges;

		#endregion // Private vars
		
		#region Constructor

		// When deserializing call the default constructor and we'll initialize everything
		// there since the constructor will get called after constructing the parent element
		// and everything will be connected together then.
		// 
		/// <summary>
		/// Constructor.
		/// </summary>
		public LinearGaugeScale( ) : this( null )
		{
		}

		/// <summary>
		/// Constructor.
		/// </summary>
		/// <param name="gaugeComponent">Reference to the gauge that owns this collection.</param>
		public LinearGaugeScale( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
			this.StrokeElement = new StrokeElement( gaugeComponent );
			
			_MajorTickmarks = new LinearGaugeScaleTickmarkAppearance( gaugeComponent );
			_MinorTickmarks = new LinearGaugeScaleTickmarkAppearance( gaugeComponent );
			_Labels = new LinearGaugeScaleLabelsAppearance( gaugeComponent );

			_Markers = new LinearGaugeMarkerCollection( gaugeComponent );
			this.Markers.SetScale( this );

			_Ranges = new LinearGaugeRangeCollection( gaugeComponent );
			this.Ranges.SetScale( this );
		}

		#endregion // Constructor

		#region InnerExtent

		private double _InnerExtent = 75;

		/// <summary>
		/// Inner extent of the scale. Expressed as a percentage.
		/// </summary>
		[ LocalizedDescription( "SR_LinearGaugeScale_InnerExtent" ), DefaultValue( 75.0 ) ]
		public virtual double InnerExtent
		{
			get
			{
				return _InnerExtent;
			}
			set
			{
				_InnerExtent = value;
			}
		}

		#endregion // InnerExtent

		#region OuterExtent

		private double _OuterExtent = 100;

		/// <summary>
		/// Outer extent of the scale. Expressed as a percentage.
		/// </summary>
		[ LocalizedDescription( "SR_LinearGaugeScale_OuterExtent" ), DefaultValue( 100.0 ) ]
		public virtual double OuterExtent
		{
			get
			{
				return _OuterExtent;
			}
			set
			{
				_OuterExtent = value;
			}
		}

		#endregion // OuterExtent

		#region EndExtent

		private double _EndExtent = 50 ;

		/// <summary>
		/// End extent of the scale. Expressed as a percentage.
		/// </summary>
		[ DefaultValue( 50.0 ), LocalizedDescription( "SR_LinearGaugeScale_EndExtent" ) ]
		public virtual double EndExtent
		{
			get
			{
				return _EndExtent;
			}
			set
			{
				_EndExtent = value;
			}
		}

		#endregion // EndExtent

		#region StartExtent

		/// <summary>
		/// Start extent of the scale. Expressed as a percentage.
		/// </summary>
		[ DefaultValue( 0.0 ), LocalizedDescription( "SR_LinearGaugeScale_StartExtent" ) ]
		public virtual double StartExtent
		{
			get
			{
				return _StartExtent;
			}
			set
			{
				_StartExtent = value;
			}
		}

		#endregion // StartExtent

		#region MajorTickmarks

		/// <summary>
		/// Returns the appearance for major tickmarks.
		/// </summary>
		[ LocalizedDescription( "SR_LinearGaugeScale_MajorTickmarks" ),
		  DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content ),
		  Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty )
		]
		public virtual LinearGaugeScaleTickmarkAppearance MajorTickmarks
		{
			get
			{
				return _MajorTickmarks;
			}
			set
			{
				_MajorTickmarks = value;
			}
		}

		#endregion // MajorTickmarks
		
		#region MinorTickmarks

		/// <summary>
		/// Returns the appearance for minor tickmarks.
		/// </summary>
		[ LocalizedDescription( "SR_LinearGaugeScale_MinorTickmarks" ),
		  DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content ),
		  Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty )
		]
		public virtual LinearGaugeScaleTickmarkAppearance MinorTickmarks
		{
			get
			{
				return _MinorTickmarks;
			}
			set
			{
				_MinorTickmarks = value;
			}
		}

		#endregion // MinorTickmarks
		
		#region Labels

		/// <summary>
		/// Returns the appearance for the scale labels.
		/// </summary>
		[ LocalizedDescription( "SR_LinearGaugeScale_Labels" ),
		  DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content ),
		  Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty )
		]
		public virtual LinearGaugeScaleLabelsAppearance Labels
		{
			get
			{
				return _Labels;
			}
		}

		#endregion // Labels

		#region GetScaleBounds
		
		/// <summary>
		/// Returns the bounds of this scale.
		/// </summary>
		/// <param name="gaugeBounds">Gauge bounds.</param>
		/// <returns>The bounds of the scale, or an empty rectangle if the scale has no linear gauge.</returns>
		public virtual Rectangle GetScaleBounds( Rectangle gaugeBounds )
		{
			LinearGauge gauge = this.Gauge as LinearGauge;
			if ( null == gauge )
				return Rectangle.Empty;
			
			// The orientation decides which pair of extents runs along the scale: horizontally
			// Start/End run left to right and Inner/Outer run up from the bottom edge; vertically
			// Start/End run up from the bottom and Inner/Outer run left to right.
			bool isHorizontal = LinearOrientation.Horizontal == gauge.Orientation;
			
			int left, top, right, bottom;

			if ( isHorizontal )
			{
				// Extents are percentages of the gauge bounds and are truncated to int. Example:
				// Left 10, Width 200, StartExtent 25 gives left = 10 + 200 * 0.25 = 60.
				left   = (int)( gaugeBounds.Left + gaugeBounds.Width * ( this.StartExtent / 100 ) );
				// Vertical offsets are measured up from the gauge's bottom edge, so a larger
				// InnerExtent gives a smaller y. Example: Bottom 300, Height 100, InnerExtent 75
				// gives bottom = 225.
				bottom = (int)( gaugeBounds.Bottom - gaugeBounds.Height * ( this.InnerExtent / 100 ) );
				right  = (int)( gaugeBounds.Left + gaugeBounds.Width * ( this.EndExtent / 100 ) );
				top = (int)( gaugeBounds.Bottom - gaugeBounds.Height * ( this.OuterExtent / 100 ) );
			} 
			else
			{
				left   = (int)( gaugeBounds.Left + gaugeBounds.Width * ( this.InnerExtent / 100 ) );
				bottom = (int)( gaugeBounds.Bottom - gaugeBounds.Height * ( this.StartExtent / 100 ) );
				right  = (int)( gaugeBounds.Left + gaugeBounds.Width * ( this.OuterExtent / 100 ) );
				top = (int)( gaugeBounds.Bottom - gaugeBounds.Height * ( this.EndExtent / 100 ) );
			}
			
			// Nothing orders the extents, so if EndExtent is below StartExtent, or OuterExtent
			// below InnerExtent, the width or height comes out negative. RenderLabels skips any
			// scale whose width or height is not positive.
			return new Rectangle( left, top, right - left, bottom - top );
		}

		#endregion // GetScaleBounds
		
		#region FillSceneGraph

		/// <summary>
		/// Fills the scene graph with the primitives representing this element.
		/// </summary>
		/// <param name="scene">Scene.</param>
		/// <param name="gaugeBounds">Bounds of the gauge.</param>
		public override void FillSceneGraph( PrimitiveCollection scene, Rectangle gaugeBounds )
		{
			LinearGauge gauge = this.Gauge as LinearGauge;
			if ( null == gauge ) return;

			// The scale bar is added first so that ranges, tickmarks, labels and markers are all
			// drawn over it.
			Box box = new Box( );

			box.BrushElement = this.BrushElement;
			box.StrokeElement = this.StrokeElement;
			box.Bounds = this.GetScaleBounds( gaugeBounds );
			box.Element = this;

			scene.Add( box );

			foreach ( LinearGaugeRange range in this.Ranges )
			{
				// Each range is bound to this scale before it draws, so it maps its values through
				// this scale's axis and bounds.
				range.SetScale( this );
				range.FillSceneGraph( scene, gaugeBounds );
			}

			#region Tickmarks and Labels Before Markers

			// Without an axis no data values can be mapped, so no tickmarks or labels are drawn.
			if ( null != this.Axis )
			{
				Array majorTickmarkValues;

				if ( LinearTickmarkZPosition.BelowMarkers == this.MajorTickmarks.ZPosition )
				{
					majorTickmarkValues = this.Axis.GetTickmarkValues(
						this.MajorTickmarks.Frequency, 
						this.MajorTickmarks.PostInitial, this.MajorTickmarks.PreTerminal );
					this.RenderTickmarks( scene, this.MajorTickmarks, gaugeBounds, box.Bounds, 
						majorTickmarkValues, gauge.Orientation );
				}
				else
				{
					// A null value here makes the Exclude call below leave the minor values as
					// they are, so minor tickmarks fill the major positions when major ones are
					// not drawn in this pass.
					majorTickmarkValues = null;
				}

				if ( LinearTickmarkZPosition.BelowMarkers == this.MinorTickmarks.ZPosition )
				{
					Array minorTickmarkValues = this.Axis.GetTickmarkValues(
						this.MinorTickmarks.Frequency, 
						this.MinorTickmarks.PostInitial, this.MinorTickmarks.PreTerminal );

					// Only use the tickmarks that are not major tickmarks.
					minorTickmarkValues = ArrayUtil.Exclude( minorTickmarkValues, majorTickmarkValues );
					this.RenderTickmarks( scene, this.MinorTickmarks, gaugeBounds, box.Bounds, 
						minorTickmarkValues, gauge.Orientation );
				}

				if ( LinearTickmarkZPosition.BelowMarkers == this.Labels.ZPosition )
				{
					Array majorLabelValues = this.Axis.GetTickmarkValues(
						this.Labels.Frequency, 
						this.Labels.PostInitial, this.Labels.PreTerminal );

					this.RenderLabels( scene, gaugeBounds, box.Bounds, majorLabelValues, gauge.Orientation );
				}
			}

			#endregion // Tickmarks and Labels Before Markers
			
			foreach ( LinearGaugeMarker marker in this.Markers )
			{
				// Each marker is bound to this scale before the Visible check, so hidden markers
				// are bound too.
				marker.SetScale( this );

				if ( marker.Visible )
					marker.FillSceneGraph( scene, gaugeBounds );
			}
			
			#region Tickmarks and Labels After Markers

			// This pass is drawn after the markers, so whatever it adds covers them.
			if ( null != this.Axis )
			{
				// The bounds are worked out again here because the box's bounds belong to the
				// earlier pass. With the same gaugeBounds the result is the same.
				Rectangle scaleBounds = this.GetScaleBounds( gaugeBounds );
				Array majorTickmarkValues;
				
				if ( LinearTickmarkZPosition.AboveMarkers == this.MajorTickmarks.ZPosition )
				{
					majorTickmarkValues = this.Axis.GetTickmarkValues(
						this.MajorTickmarks.Frequency, 
						this.MajorTickmarks.PostInitial, this.MajorTickmarks.PreTerminal );
					this.RenderTickmarks( scene, this.MajorTickmarks, gaugeBounds, scaleBounds, 
						majorTickmarkValues, gauge.Orientation );
				}
				else
				{
					majorTickmarkValues = null;
				}

				if ( LinearTickmarkZPosition.AboveMarkers == this.MinorTickmarks.ZPosition )
				{
					Array minorTickmarkValues = this.Axis.GetTickmarkValues(
						this.MinorTickmarks.Frequency, 
						this.MinorTickmarks.PostInitial, this.MinorTickmarks.PreTerminal );

					// Only use the tickmarks that are not major tickmarks.
					minorTickmarkValues = ArrayUtil.Exclude( minorTickmarkValues, majorTickmarkValues );
					this.RenderTickmarks( scene, this.MinorTickmarks, gaugeBounds, scaleBounds, 
						minorTickmarkValues, gauge.Orientation );
				}

				if ( LinearTickmarkZPosition.AboveMarkers == this.Labels.ZPosition )
				{
					Array majorLabelValues = this.Axis.GetTickmarkValues(
						this.Labels.Frequency, this.Labels.PostInitial, this.Labels.PreTerminal );
					this.RenderLabels( scene, gaugeBounds, scaleBounds, majorLabelValues, gauge.Orientation );
				}
			}

			#endregion // Tickmarks and Labels After Markers
		}

		#endregion // FillSceneGraph

		#region RenderTickmarks
		
		/// <summary>
		/// Renders tickmarks given tickmark values.
		/// </summary>
		/// <param name="scene">Scene.</param>
		/// <param name="tickmarks">Tickmark appearance object.</param>
		/// <param name="gaugeBounds">Bounds of the gauge.</param>
		/// <param name="scaleBounds">Bounds of the scale.</param>
		/// <param name="tickmarkValues">Values for which to render the tickmarks.</param>
		/// <param name="orientation">Horizontal or vertical.</param>
		public virtual void RenderTickmarks( PrimitiveCollection scene, LinearGaugeScaleTickmarkAppearance tickmarks,
			Rectangle gaugeBounds, Rectangle scaleBounds, 
			Array tickmarkValues, LinearOrientation orientation )
		{
			// Only one-dimensional value arrays are drawn. A null or multi-dimensional array draws
			// nothing.
			if ( null != tickmarkValues && 1 == tickmarkValues.Rank )
			{
				for ( int i = 0; i < tickmarkValues.Length; i++ )
				{
					object dataValue = tickmarkValues.GetValue( i );

					// Pixel offsets are relative to the lower edge of the gauge.
					//
					Point start, end;

					if ( LinearOrientation.Horizontal == orientation )
					{
						// Horizontal scales map values from the left edge to the right edge.
						// Vertical scales map from the bottom edge to the top, so larger values
						// sit higher.
						int xPixel = (int)this.Axis.Map( dataValue, scaleBounds.Left, scaleBounds.Right );
					
						// The tickmark's own extents are percentages of the whole gauge, measured
						// from its bottom edge, not from the scale box.
						start = new Point( xPixel, 
							(int)( gaugeBounds.Bottom - gaugeBounds.Height * ( tickmarks.StartExtent / 100 ) ) 
							);
						end = new Point( xPixel, 
							(int)( gaugeBounds.Bottom - gaugeBounds.Height * ( tickmarks.EndExtent / 100 ) )
							);
					} 
					else
					{
						int yPixel = (int)this.Axis.Map( dataValue, scaleBounds.Bottom, scaleBounds.Top );

						start = new Point( (int)( gaugeBounds.Left + gaugeBounds.Width * ( tickmarks.StartExtent / 100 ) ),
							yPixel );
						end = new Point( (int)( gaugeBounds.Left + gaugeBounds.Width * ( tickmarks.EndExtent / 100 ) ),
							yPixel ) ;
					}

					// A width of 1 or less at both ends is drawn as a line. Any wider end turns
					// the tickmark into a polygon, which can be tapered.
					if ( tickmarks.StartWidth <= 1 && tickmarks.EndWidth <= 1 )
					{
						// Single pixel wide tickmark.
						//
						Line line = new Line( );

						line.StrokeElement = tickmarks.StrokeElement;
						line.P1 = start;
						line.P2 = end;
						line.Element = tickmarks;

						// The shadow goes into the scene before the shape, so the shape is drawn
						// over its shadow.
						scene.Add( tickmarks.Shadow.GetShadowPrimitive( line ) );
						scene.Add( line );
					}
					else
					{
						// More than one pixel wide tickmark.
						//
						Polygon polygon = new Polygon( );

						PointF startLeft, startRight, endLeft, endRight;

						if ( LinearOrientation.Horizontal == orientation )
						{
							// The width is split evenly on both sides of the tick position.
							// Example: x 100, StartWidth 6 gives corners at 97 and 103.
							startLeft  = new PointF( (float)( start.X - tickmarks.StartWidth / 2.0 ), (float)start.Y );
							startRight = new PointF( (float)( start.X + tickmarks.StartWidth / 2.0 ), (float)start.Y );
							endLeft    = new PointF( (float)( end.X   - tickmarks.EndWidth   / 2.0 ), (float)end.Y );
							endRight   = new PointF( (float)( end.X   + tickmarks.EndWidth   / 2.0 ), (float)end.Y );

							// The corners are listed around the outline, start to end on one side
							// and back on the other, so the quadrilateral does not cross itself.
							polygon.Points = new PointF[] { startLeft, endLeft, endRight, startRight };
						} 
						else
						{
							// On a vertical scale the width spreads along y. "Left" is the larger
							// y, which is the lower point on screen.
							startLeft  = new PointF( (float)start.X, (float)( start.Y + tickmarks.StartWidth / 2.0 ) );
							startRight = new PointF( (float)start.X, (float)( start.Y - tickmarks.StartWidth / 2.0 ) );
							endLeft    = new PointF( (float)end.X,   (float)( end.Y   + tickmarks.EndWidth   / 2.0 ) );
							endRight   = new PointF( (float)end.X,   (float)( end.Y   - tickmarks.EndWidth   / 2.0 ) );

							polygon.Points = new PointF[] { startLeft, endLeft, endRight, startRight };
						}

						polygon.BrushElement  = tickmarks.BrushElement;
						polygon.StrokeElement = tickmarks.StrokeElement;
						polygon.Element		  = tickmarks;

						scene.Add( tickmarks.Shadow.GetShadowPrimitive( polygon ) );
						scene.Add( polygon );
					}
				}
			}
		}
		
		#endregion // RenderTickmarks

		#region RenderLabels

		/// <summary>
		/// Renders scale labels.
		/// </summary>
		/// <param name="scene">Scene.</param>
		/// <param name="gaugeBounds">Gauge bounds.</param>
		/// <param name="scaleBounds">Scale bounds.</param>
		/// <param name="majorLabelValues">Labels to render.</param>
		/// <param name="orientation">Horizontal or vertical.</param>
		public virtual void RenderLabels( PrimitiveCollection scene, Rectangle gaugeBounds, Rectangle scaleBounds,
			Array majorLabelValues,
			LinearOrientation orientation )
		{
			// The positive-size check keeps the shrink-to-fit step from working with a zero or
			// negative space per label.
			if ( null != majorLabelValues && 1 == majorLabelValues.Rank && 0 < majorLabelValues.Length && scaleBounds.Width > 0 && scaleBounds.Height > 0 )
			{
				// The hashtable supplies the keyword values to LabelFormatter. It is reused for
				// every label, and DATA_VALUE is overwritten each time.
				Hashtable hash = new Hashtable( );
				
				// Each label gets an equal share of the scale length. The division is done on
				// integers, so it truncates: width 250 with 3 labels gives 83. An empty array is
				// skipped above, because the division would throw.
				float maxLabelLength = LinearOrientation.Horizontal == orientation 
					? scaleBounds.Width / majorLabelValues.Length
					: scaleBounds.Height / majorLabelValues.Length; 

				for ( int i = 0; i < majorLabelValues.Length; i++ )
				{
					object dataValue = hash["DATA_VALUE"] = majorLabelValues.GetValue( i );

					Point center;

					if ( LinearOrientation.Horizontal == orientation )
					{
						int xPixel = (int)this.Axis.Map( dataValue, scaleBounds.Left, scaleBounds.Right );

						center = new Point( xPixel,
							(int)( gaugeBounds.Bottom - gaugeBounds.Height * ( this.Labels.Extent / 100 ) ) );
					} 
					else
					{
						int yPixel = (int)this.Axis.Map( dataValue, scaleBounds.Bottom, scaleBounds.Top );

						center = new Point( (int)(gaugeBounds.Left + gaugeBounds.Width * ( this.Labels.Extent / 100 ) ),
							yPixel );
					}

					Text label = new Text( );

					label.TextString = LabelFormatter.ReplaceKeywords( 
						this.GaugeComponent, hash, this.Labels.FormatString );
					label.BrushElement = this.Labels.BrushElement;
					label.RotationAngle = this.Labels.RotationAngle;

					SizeF size = Platform.GetStringSizePixels( label.TextString, this.Labels.Font );
					
					// Only the size along the scale is limited. A label that is too long gets a
					// smaller font, and its box is clamped to the space per label.
					if ( LinearOrientation.Horizontal == orientation && size.Width > maxLabelLength )
					{
						size = new SizeF( maxLabelLength, size.Height );
						label.Font = Platform.ScaleFontDown( label.TextString, this.Labels.Font, size );
					} 
					else if ( LinearOrientation.Vertical == orientation && size.Height > maxLabelLength )
					{
						size = new SizeF( size.Width, maxLabelLength );
						label.Font = Platform.ScaleFontDown( label.TextString, this.Labels.Font, size );
					} 
					else
						label.Font = this.Labels.Font;
					

					// The label box is centered on the mapped point, then rounded to whole pixels.
					label.Bounds = Rectangle.Round( 
						new RectangleF( center.X - size.Width / 2, center.Y - size.Height / 2, 
						size.Width, size.Height ) );

					label.Element = this.Labels;

					scene.Add( this.Labels.Shadow.GetShadowPrimitive( label ) );
					scene.Add( label );
				}
			}
		}

		#endregion // RenderLabels
		
		#region Clone
		
		/// <summary>
		/// Returns a clone of this element instance.
		/// </summary>
		/// <returns>A cloned LinearGaugeScale element instance.</returns>
		public virtual LinearGaugeScale Clone( )
		{
			LinearGaugeScale clone = new LinearGaugeScale( );

			// The component is set after construction because the parameterless constructor builds
			// the child elements without one.
			clone.SetComponent( this.GaugeComponent );

			if ( null != this.BrushElement )
				clone.BrushElement = this.BrushElement.OnClone( ) as BrushElement;

			if ( null != this.StrokeElement )
				clone.StrokeElement = this.StrokeElement.Clone( );

			clone.StartExtent = this.StartExtent;
			clone.EndExtent = this.EndExtent;
			clone.InnerExtent = this.InnerExtent;
			clone.OuterExtent = this.OuterExtent;

			clone.Key = this.Key;

			// The appearances are cloned rather than shared, so changing the clone's tickmarks or
			// labels leaves the original untouched.
			clone._MajorTickmarks = this.MajorTickmarks.Clone( );
			clone._MinorTickmarks = this.MinorTickmarks.Clone( );
			clone._Labels = this.Labels.Clone( ) as LinearGaugeScaleLabelsAppearance;

			if ( null != this.Axis )
				clone.Axis = this.Axis.OnClone( ) as Axis;

			clone._Markers = this.Markers.Clone( ) as LinearGaugeMarkerCollection;
			clone._Ranges = this.Ranges.Clone( ) as LinearGaugeRangeCollection;

			return clone;
		}

		/// <summary>
		/// Creates a clone of the object. The default implementation of OnClone calls Clone method for this object. Override this and Clone methods to create a clone of the object.
		/// </summary>
		/// <returns>Returns the clone of the object.</returns>
		protected internal override GaugeCollectionObject OnClone( )
		{
			return this.Clone( );
		}
		
		#endregion // Clone

		#region ToString

		/// <summary>
		/// Returns the string representation of this element.
		/// </summary>
		public override string ToString( )
		{
			return "Scale: " + this.StartExtent + "-" + this.EndExtent;
		}
		
		#endregion // ToString

		#region SortedPropertyNames

		/// <summary>
		/// Returns the property names of this element in display order.
		/// </summary>
		protected override string[] SortedPropertyNames 
		{
				get 
				{						
						return new string[] { "Scale",
							"StartExtent", "EndExtent", "InnerExtent", "OuterExtent", "BrushElement",
							"StrokeElement", "Labels", "MajorTickmarks", "MinorTickmarks" };
				}
		}

		#endregion

		#region Markers

		/// <summary>
		/// Returns the collection of markers.
		/// </summary>
		[ 
		  Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty ),
		  LocalizedDescription("SR_LinearGauge_Markers"),
		  DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content )
		  ]
		public virtual LinearGaugeMarkerCollection Markers
		{
			get
			{
				return _Markers;
			}
		}

		#endregion // Markers

		#region Map

		/// <summary>
		/// Maps data coordinate value to the gauge coordinates.
		/// </summary>
		/// <param name="value">Any data value inside the range of the axis.</param>
		/// <returns>Returns the position of the value in pixels.</returns>
		public virtual double Map( object value )
		{
			// Values outside the axis range, and scales with no axis or gauge, give NaN instead of
			// a pixel position. Callers must check for NaN.
			if ( null != this.Axis && this.Axis.InsideRange( value ) && null != this.Gauge )
			{
				Rectangle bounds = this.GetScaleBounds( this.Gauge.RenderBounds );

				LinearGauge gauge = this.Gauge as LinearGauge;
				// The cast result is used without a null check. A gauge that is not a LinearGauge
				// would throw here.
				if ( LinearOrientation.Horizontal == gauge.Orientation )
					return this.Axis.Map( value, bounds.Left, bounds.Right );
				else
					return this.Axis.Map( value, bounds.Bottom, bounds.Top );
			}

			return double.NaN;
		}

		#endregion // Map

		#region Ranges

		/// <summary>
		/// Returns the collection of gauge ranges.
		/// </summary>
		[ 
		  Infragistics.Win.UltraWinGauge.PersistenceMode( Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty ),
		  DesignerSerializationVisibilityAttribute( DesignerSerializationVisibility.Content ),
		  LocalizedDescription("SR_LinearGaugeScale_Ranges")
		  ]
		public virtual LinearGaugeRangeCollection Ranges
		{
			get
			{
				return this._Ranges;
			}
		}
		
		#endregion // Ranges
	}
}
