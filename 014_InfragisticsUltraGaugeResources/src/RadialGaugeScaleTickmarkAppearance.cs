using System;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Specifies the appearance of tickmarks along a scale.
	/// </summary>
	public class RadialGaugeScaleTickmarkAppearance : GaugeScaleTickmarkAppearance, ICloneable
	{
		#region Constructors

		/// <summary>
		/// Creates a new instance of the TickmarkAppearance class.  This should never happen.
		/// </summary>
		public RadialGaugeScaleTickmarkAppearance()
			: this( null )
		{
		}

		/// <summary>
		/// Creates a new instance of the TickmarkAppearance class for the given gauge component.
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public RadialGaugeScaleTickmarkAppearance( IGaugeComponent gaugeComponent )
			: base( gaugeComponent )
		{
			_Shadow = new Shadow( gaugeComponent );
		}

		#endregion // Constructors

		#region Properties

		/// <summary>
		/// Layers of brushes containing an array of BrushElements
		/// </summary>
		[System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Hidden )]
		public virtual BrushElement BrushElement
		{
			get
			{
				// With no brushes this returns null, which renderers treat as no fill.
				if ( this.BrushElements != null && this.BrushElements.Count > 0 )
				{
					return this.BrushElements[ 0 ];
				}
				else
				{
					return null;
				}
			}
			set
			{
				// Setting replaces all layers with this single brush, even when the value is null.
				this.BrushElements.Clear();
				this.BrushElements.Add( value );
			}
		}

		/// <summary>
		/// The collection of brush elements used to fill the tickmarks.
		/// </summary>
		[System.ComponentModel.EditorBrowsable( System.ComponentModel.EditorBrowsableState.Never )]
		[System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[System.ComponentModel.Browsable( false )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public BrushElementCollection BrushElements
		{
			get { return _BrushElements; }
		}

		private BrushElementCollection _BrushElements = new BrushElementCollection();
		private int _StartWidth = 1;
		private int _EndWidth = 2;
		private Shadow _Shadow;

		/// <summary>
		/// The width of a tickmark at its inner extent.
		/// </summary>
		[System.ComponentModel.DefaultValue( 1 )]
		public virtual int StartWidth
		{
			get { return _StartWidth; }
			set { _StartWidth = value; }
		}

		/// <summary>
		/// The width of the tickmark at its outer extent.
		/// </summary>
		[System.ComponentModel.DefaultValue( 2 )]
		public virtual int EndWidth
		{
			get { return _EndWidth; }
			set { _EndWidth = value; }
		}

		#endregion // Properties

		#region Shadow

		#region Designer Properties

		/// <summary>
		/// The appearance of the tickmark's shadow.
		/// </summary>
		[System.ComponentModel.DesignerSerializationVisibility( System.ComponentModel.DesignerSerializationVisibility.Content )]
		[LocalizedDescription( "SR_RadialGaugeScaleTickmarkAppearance_Shadow" )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public virtual Shadow Shadow
		{
			get { return _Shadow; }
		}

		#endregion // Designer Properties

		#endregion // Shadow

		#region Rendering

		/// <summary>
		/// Adds the tickmarks for the given values to the scene graph.
		/// </summary>
		/// <param name="scene"></param>
		/// <param name="gaugeSection"></param>
		/// <param name="dialBounds"></param>
		/// <param name="tickmarkValues"></param>
		public void FillSceneGraph( PrimitiveCollection scene, RadialGaugeScale gaugeSection, Rectangle dialBounds, Array tickmarkValues )
		{
			// Invalidated array handled through null check
			if ( null != tickmarkValues && 1 == tickmarkValues.Rank )
			{
				// Both extents are percents of the dial bounds; StartExtent is the inner end of
				// the tick and EndExtent the outer.
				RectangleF maxBounds = Geometry.PercentOfBounds( dialBounds, this.EndExtent );
				RectangleF minBounds = Geometry.PercentOfBounds( dialBounds, this.StartExtent );

				//	if a = [0] and b = [1], then ( [0]^2 / a^2 ) + ( [1]^2 / b^2 ) = 1
				//	f( x ) = ( x^2 / a^2 ) + ( y^2 / b^2 )

				PointF dialCenter = Geometry.CenterOf( dialBounds );

				double b = dialBounds.Height / 2d;							//semi-minor axis (along the y-axis)
				double a = dialBounds.Width / 2d;							//semi-major axis (along the x-axis)
				double bSq = Math.Pow( b, 2 );
				// Same eccentricity term as for labels, so ticks and labels sit on the same
				// ellipse.
				double unitCircleAdjustValue = 1 - ( bSq / Math.Pow( a, 2 ) );

				for ( int i = 0; i < tickmarkValues.Length; i++ )
				{
					object tickmarkValue = tickmarkValues.GetValue( i );
					// The axis is not null-checked here; the scale only calls this when it has
					// one.
					double dAngle = gaugeSection.Axis.Map( tickmarkValue, gaugeSection.StartAngle, gaugeSection.EndAngle );
					double dRadian = Geometry.DegreeToRadian( dAngle );
					PointF ptStart = Geometry.EllipsePointAlternate(
						dRadian,
						unitCircleAdjustValue,
						dialCenter,
						b,
						this.StartExtent );
					PointF ptEnd = Geometry.EllipsePointAlternate(
						dRadian,
						unitCircleAdjustValue,
						dialCenter,
						b,
						this.EndExtent );

					// if the segment is a single pixel or less, use lines for speed
					if ( this.StartWidth <= 1 && this.EndWidth <= 1 )
					{
						Line l = new Line();
						l.P1 = Point.Round( ptStart );
						l.P2 = Point.Round( ptEnd );
						l.StrokeElement = this.StrokeElement;
						l.Element = this;
						scene.Add( this.Shadow.GetShadowPrimitive( l ) );
						scene.Add( l );
					}
					else
					{
						Polygon poly = new Polygon();
						double halfStartWidth = this.StartWidth / 2.0;
						double halfEndWidth = this.EndWidth / 2.0;
						// Offsets at plus and minus 90 degrees from the tick angle give its sides,
						// so the polygon widens from StartWidth to EndWidth, e.g. 1 to 2 pixels by
						// default.
						double angleZero = Geometry.DegreeToRadian( (double) ( dAngle + 90) );
						double angleOne = Geometry.DegreeToRadian( (double) ( dAngle + - 90 ) );

						// Points run start side, start other side, end other side, end side, so
						// the outline does not cross itself.
						poly.Points = new PointF[] {
										new PointF( (float) ( ptStart.X + halfStartWidth * Math.Cos( angleOne ) ),
													(float) ( ptStart.Y + halfStartWidth * Math.Sin( angleOne ) ) ),
										new PointF( (float) ( ptStart.X + halfStartWidth * Math.Cos( angleZero ) ),
													(float) ( ptStart.Y + halfStartWidth * Math.Sin( angleZero ) ) ),
										new PointF( (float) ( ptEnd.X + halfEndWidth * Math.Cos( angleZero ) ),
													(float) ( ptEnd.Y + halfEndWidth * Math.Sin( angleZero ) ) ),
										new PointF( (float) ( ptEnd.X + halfEndWidth * Math.Cos( angleOne ) ),
													(float) ( ptEnd.Y + halfEndWidth * Math.Sin( angleOne ) ) ) };
						poly.BrushElement = this.BrushElement;
						poly.StrokeElement = this.StrokeElement;
						poly.Element = this;
						scene.Add( this.Shadow.GetShadowPrimitive( poly ) );
						scene.Add( poly );
					}
				}
			}
		}
		#endregion // Rendering
		#region ICloneable Implementation

		object ICloneable.Clone()
		{
			return Clone();
		}

		/// <summary>
		/// Creates a deep clone of this instance.
		/// </summary>
		/// <returns>A deep clone of this instance.</returns>
		public virtual GaugeScaleTickmarkAppearance Clone()
		{
			RadialGaugeScaleTickmarkAppearance clone = new RadialGaugeScaleTickmarkAppearance();

			clone.StartExtent = this.StartExtent;
			clone.EndExtent = this.EndExtent;
			clone.Visible = this.Visible;
			clone.SetComponent( this.GaugeComponent );
			clone.Frequency = this.Frequency;
			clone.PreTerminal = this.PreTerminal;
			clone.PostInitial = this.PostInitial;
			clone.StartWidth = this.StartWidth;
			clone.EndWidth = this.EndWidth;
			if ( this.BrushElement != null )
				clone.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if ( this.StrokeElement != null )
				clone.StrokeElement = this.StrokeElement.Clone();
			// The shadow is cloned so the copy does not share it with this instance.
			clone._Shadow = this.Shadow.Clone();

			return clone;
		}
		#endregion // ICloneable Implementation
	}
}
