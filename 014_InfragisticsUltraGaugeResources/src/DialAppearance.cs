using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Specifies the <i>appearance</i> of radial gauge.
	/// </summary>
	/// <remarks>
	/// <para class="body">An instance of the DialAppearance class is associated with each RadialGauge.  You can use this class to determine the appearance of the main dial of your radial gauge, such as things like the size, auto-sizing capabilities, the shape of the dial, the start and end angle of the dial, etc.</para>
	/// <para class="body">The dial appearance object is retrieved using the RadialGauge's <see cref="RadialGauge.Dial"/> property.  It controls the appearance of the RadialGauge's background.</para>		
	/// </remarks>
	public class DialAppearance : GaugeAppearanceObject
	{
		/// <summary>
		/// Creates an instance of the DialAppearance object.
		/// </summary>
		public DialAppearance()
			: this(null)
		{
		}

		/// <summary>
		/// Creates an instance of the DialAppearance object.
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public DialAppearance(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			// The brush collection is made here rather than in a field initializer so that it
			// receives the component.
			StrokeElement = new StrokeElement(gaugeComponent);
			_BrushElements = new BrushElementCollection(gaugeComponent);
			_Shadow = new Shadow(gaugeComponent);
		}

		/// <summary>
		/// By default the dial is a full circle, 0 to 360 degrees; an InnerExtent of zero or less
		/// together with a full sweep lets the gauge draw a plain ellipse.
		/// </summary>
		private bool _Circular = true;
		private double _StartAngle;
		private double _EndAngle = 360;
		private DialShape _Shape;
		private double _Expansion = 20;
		private double _CornerSplineTension = .5;
		private double _CornerExtent = 90;
		private double _InnerExtent = -25;

		private Rectangle _Bounds;
		/// <summary>
		/// Specifies the size of the dial of the RadialGauge control.
		/// </summary>
		/// <remarks>
		/// <p class="body">The <b>Bounds</b> property allows the application to control the <i>bounds</i> of the RadialGauge's <b>Dial</b>.</p>
		/// <p class="body">If the <b>Bounds</b> is set to <i>Empty</i> rectangle <b>(0, 0, 0, 0)</b> then the dial covers the entire control's full interior region (RenderBounds).</p>
		/// <p class="body">The units used to specify the rectangle are controlled by the <b>BoundsMeasure</b> property.</p>
		/// </remarks>
		[DefaultValue( typeof( Rectangle ), "0, 0, 0, 0" )]
		[LocalizedDescription( "SR_DialAppearance_Bounds" )]
		public virtual Rectangle Bounds
		{
			get { return _Bounds; }
			// Each geometry setter calls Invalidate so the gauge is redrawn; a new setter that
			// changes the shape should do the same.
			set { _Bounds = value; Invalidate( ); }
		}

		private Measure _BoundsMeasure;
		/// <summary>
		/// Specifies the unit of measure used to evaluate the RadialGauge <b>Bounds</b>.
		/// </summary>
		/// <remarks>
		/// <p class="body">Use the <b>BoundsMeasure</b> property to specify how the <b>Bounds</b> rectangle should be measured.</p>
		/// <p class="body">If <b>BoundsMeasure</b> is set to <i>Pixels</i> then the <b>Bounds</b> rectangle is measured in device pixels relative to the gauge surface.</p> 
		/// <p class="body">If the <b>BoundsMeasure</b> is set to <i>Percent</i> then <b>Bounds</b> is measured as a percentage relative to the gauge surface rectangle.</p>
		/// </remarks>
		[DefaultValue( Measure.Pixels )]
		[LocalizedDescription( "SR_DialAppearance_BoundsMeasure" )]
		public virtual Measure BoundsMeasure
		{
			get { return _BoundsMeasure; }
			set { _BoundsMeasure = value; Invalidate( ); }
		}

		/// <summary>
		/// Specifies the settings for the brush element that will be used to fill in the dial of the RadialGauge.
		/// </summary>
		/// <remarks>
		/// <p class="body">Use the <b>BrushElement</b> property to access the <see cref="BrushElement"/> object that defines how the background of the RadialGauge's dial should be filled in.</p>
		/// </remarks>
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden )]
		[LocalizedDescription( "SR_DialAppearance_BrushElement" )]
		public virtual BrushElement BrushElement
		{
			get
			{
				if ( null != this.BrushElements && this.BrushElements.Count > 0 )
					return this.BrushElements[0];

				return null;
			}
			// Assigning replaces the whole collection contents with one entry; assigning null
			// stores one null entry, and the getter then returns null.
			set
			{
				this.BrushElements.Clear( );
				this.BrushElements.Add( value );
			}
		}

		private BrushElementCollection _BrushElements;
		/// <summary>
		/// A collection of brush element objects used to fill the dial of the RadialGauge.
		/// </summary>
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[EditorBrowsable( EditorBrowsableState.Never )]
		[Browsable( false )]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		private StrokeElement _StrokeElement;

		/// <summary>
		/// Specifies the settings for the Stroke element that will be used to outline the dial.						
		/// </summary>
		/// <remarks>
		/// <p class="body">Use the <b>StrokeElement</b> property to access the <see cref="StrokeElement"/> object that defines how the outline of the RadialGauge's dial will look.</p>
		/// </remarks>
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[LocalizedDescription( "SR_DialAppearance_StrokeElement" )]
		public virtual StrokeElement StrokeElement
		{
			get
			{
				return this._StrokeElement;
			}
			set
			{
				this._StrokeElement = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies if the dial of the RadialGauge will stay circular, if the control is stretched.  
		/// </summary>
		/// <remarks>
		/// <p class="body">The <b>Circular</b> property affects the render bounds rectangle used to draw the dial of the RadialGauge (i.e. if the RadialGauge is stretched and this property isn't set the shape of the dial will change.</p>
		/// </remarks>
		[DefaultValue( true )]
		[LocalizedDescription( "SR_DialAppearance_Circular" )]
		public virtual bool Circular
		{
			get
			{
				return this._Circular;
			}
			set
			{
				this._Circular = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the starting angle of the RadialGauge dial.
		/// </summary>
		/// <remarks>
		/// <p class="body">Specify the starting angle of your RadialGauge's dial using the <b>StartAngle</b> property. If used with the <see cref="EndAngle"/> property the diameter of the arc of the RadialGauge's dial can be determined exactly.</p>
		/// </remarks>
		[DefaultValue( 0d )]
		[LocalizedDescription( "SR_DialAppearance_StartAngle" )]
		public virtual double StartAngle
		{
			get
			{
				return this._StartAngle;
			}
			set
			{
				this._StartAngle = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the ending angle of the RadialGauge dial.
		/// </summary>
		/// <remarks>
		/// <p class="body">Specify the ending angle of your RadialGauge's dial using the <b>EndAngle</b> property.  If used with the <see cref="StartAngle"/> property the diameter of the arc of the RadialGauge's dial can be determined exactly</p>
		/// <p class="body">You can also use the ending angle to specify the direction the RadialGauge's dial moves in, EndAngle greater than the StartAngle are drawn counter-clockwise and values less than the StartAngle are drawn clockwise.</p>
		/// <p class="body">Set the EndAngle is dependent on the Shape also.  If the Dial is set to elliptical the EndAngle can be any value between 0 12pm and 360 (number of degrees in a circle), however if the Dial is set to square the EndAngle should be any value within one of the even quadrants (below are the ranges):
		/// 1.= -45 to 45 2.= 45 to 135 3.= 135 to 225 4.= 225 to 315</p>
		/// </remarks>
		[DefaultValue( 360d )]
		[LocalizedDescription( "SR_DialAppearance_EndAngle" )]
		public virtual double EndAngle
		{
			get
			{
				return this._EndAngle;
			}
			set
			{
				this._EndAngle = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the <i>shape</i> of the dial in a RadialGauge.
		/// </summary>
		/// <remarks>
		/// <p class="body">When the shape is elliptical (default) the ellipse's boundaries match the bounds of the control. When the shape is square, the ellipse starts masking from the sides of the ellipse. At the end angle, the control's shape becomes that of a square (essentially a rounded rectangle). If the control is not perfectly square (try to avoid this) then the bounds of the ellipse have to be included in the bounds of the control. As a result some of the corners would have to be adjusted so that the ellipse would fit inside the bounds of the control.</p>
		/// </remarks>
		[DefaultValue( DialShape.Elliptical )]
		[LocalizedDescription( "SR_DialAppearance_Shape" )]
		public virtual DialShape Shape
		{
			get
			{
				return this._Shape;
			}
			set
			{
				this._Shape = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the spline expansion that occurs when the Shape is set to square.
		/// </summary>
		/// <remarks>
		/// <p class="body">The rounded corners when the <b>Shape</b> is set to Square.  Measures spline expansion in terms of percent. (in default mode this is a spline inside a rectangle, and in square mode is a spline outside a rectangle.)</p>
		/// </remarks>
		[DefaultValue( 20d )]
		[LocalizedDescription( "SR_DialAppearance_Expansion" )]
		public virtual double Expansion
		{
			get
			{
				return this._Expansion;
			}
			set
			{
				this._Expansion = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the spline tension that occurs when the Circle is set to circular.
		/// </summary>
		/// <remarks>
		/// <p class="body">The is the actual tension applied to the splines.</p>
		/// </remarks>
		[DefaultValue( .5 )]
		[LocalizedDescription( "SR_DialAppearance_CornerSplineTension" )]
		public virtual double CornerSplineTension
		{
			get
			{
				return this._CornerSplineTension;
			}
			set
			{
				this._CornerSplineTension = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the corner extent of the RadialGauge dial.
		/// </summary>
		/// <remarks>
		/// <p class="body">The <b>CornerExtent</b> property determines the value of the corner that should have a value of zero. It determines which corners of the RadialGauge's dial correspond to zero on the first and subsequent scales.</p> 
		/// </remarks>
		[DefaultValue( 90d )]
		[LocalizedDescription( "SR_DialAppearance_CornerExtent" )]
		public virtual double CornerExtent
		{
			get
			{
				return this._CornerExtent;
			}
			set
			{
				this._CornerExtent = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Specifies the dial appearance inner extent
		/// </summary>
		/// <remarks>
		/// <p class="body">Specifies the percentage of the extent from the outer edge of the RadialGauge at which the first tick should be drawn.</p> 
		/// </remarks>
		[DefaultValue( -25d )]
		[LocalizedDescription( "SR_DialAppearance_InnerExtent" )]
		public virtual double InnerExtent
		{
			get
			{
				return this._InnerExtent;
			}
			set
			{
				this._InnerExtent = value;
				this.Invalidate( );
			}
		}

		/// <summary>
		/// Used to output the state of the element as a string.
		/// </summary>
		/// <returns></returns>
		public override string ToString()
		{
			return "Dial Appearance";
		}

		/// <summary>
		/// Creates a copy of the current instance of the DialAppearance object (deep copy).
		/// </summary>
		public virtual DialAppearance Clone()
		{
			// The parameterless constructor passes null as the component, so SetComponent below
			// attaches this dial's component to the copy.
			DialAppearance result = new DialAppearance();

			result.Bounds = Bounds;
			result.BoundsMeasure = BoundsMeasure;
			// The brush is copied before SetComponent so that call reaches the new brush too.
			if (null != this.BrushElement)
				result.BrushElement = this.BrushElement.OnClone() as BrushElement;

			result.Circular = Circular;
			result.SetComponent(GaugeComponent);
			if (null != this.StrokeElement)
				result.StrokeElement = this.StrokeElement.Clone();

			result.StartAngle = StartAngle;
			result.EndAngle = EndAngle;
			result.Shape = Shape;
			result.CornerExtent = CornerExtent;
			result.Expansion = Expansion;
			result.InnerExtent = InnerExtent;
			// The shadow field is set directly because Shadow has no setter; the clone's shadow
			// gets this dial's component only if SetComponent is called again later.
			result._Shadow = Shadow.Clone();
			result.CornerSplineTension = CornerSplineTension;

			return result;
		}

		/// <summary>
		/// Sets which IGaugeComponent this GaugeAppearanceObject is associated with
		/// </summary>
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent(gaugeComponent);
			if (this.BrushElement != null)
				this.BrushElement.SetComponent(gaugeComponent);

			if (this.StrokeElement != null)
				this.StrokeElement.SetComponent(gaugeComponent);

			// Shadow is made in the constructor and only replaced in Clone, so here it is never
			// null.
			Shadow.SetComponent(gaugeComponent);
		}

		private Shadow _Shadow;

		[DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[LocalizedDescription( "SR_DialAppearance_Shadow" )]
		public virtual Shadow Shadow
		{
			get { return _Shadow; }
		}

		protected override string[] SortedPropertyNames
		{
			get
			{
				// Gives these angle and extent properties in this order ahead of the rest.
				return new string[] { "StartAngle", "EndAngle", "InnerExtent", "CornerExtent" };
			}
		}
	}
}
