using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Drawing.Drawing2D;
using System.Xml.Serialization;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{

	/// <summary>
	/// An Indicator that fills a given area based on the percent of the range completed and can
	/// be styled like a bar or like a bulb-and-tube to mimic a thermometer.
	/// </summary>
	/// <remarks>
	/// <p class="body">Bar markers are useful as a map or a liquid gauge, where 
	/// they can show encroachment, as when the indicator overlaps with a range, in which case a
	/// portion of the bar can be painted in a contrasting color, such as red, to emphasize an alarm condition.</p>
	/// </remarks>
	public class LinearGaugeBarMarker : LinearGaugeMarker, IHaveAxis
	{
		#region Private Members

		// --- properties ---
		private double _SegmentSpan = 100d;
		private double _StartExtent;
		private double _OuterExtent = 55d;
		private double _InnerExtent = 45d;
		private double _BulbSpan;
		private LinearGaugeBarMarkerBackground _Background;

		#endregion

        /// <summary>
        /// Creates a new instance of a <see cref="LinearGaugeBarMarker"/> object.
        /// </summary>
        public LinearGaugeBarMarker() : this(null)
        {

        }
		public LinearGaugeBarMarker(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
				this._Background = new LinearGaugeBarMarkerBackground(gaugeComponent);
		}

		Axis IHaveAxis.GetAxis()
		{
			return this.Scale.Axis;
		}

		/// <summary>
		/// Determines the geometric path based off orientation and bulb span
		/// </summary>
		private Path GetBulbPath(int top, int bottom, int left, int right, Rectangle gaugeBounds, LinearOrientation orientation)
		{
			// Builds one closed outline: a circular bulb joined to a tube that runs toward the
			// value end. The radius is BulbSpan percent of half the gauge's cross-axis size. For
			// example, BulbSpan 20 on a gauge 200 px high gives a radius of 20 px.
			Path path = new Path();
			path.GraphicsPath = new GraphicsPath();

			if (orientation == LinearOrientation.Horizontal)
			{
				double radius = this.BulbSpan / 100.0 * gaugeBounds.Height / 2.0;
				// The bulb is centred across the tube, and its near edge sits at the tube's start
				// (left).
				PointF center = new PointF((float) (left + radius), (float) (top + (bottom - top) / 2.0));

				Point bulbLoc = new Point((int) (center.X - radius), (int) (center.Y - radius));
				Rectangle bulbBounds = new Rectangle(bulbLoc, new Size((int) (2.0 * radius), (int) (2.0 * radius)));

				// The value end lies past the bulb, so the whole bulb is drawn, with a gap where
				// the tube joins it.
				if (right >= bulbBounds.Right)
				{
					int height = bottom - top;
					// This is the half-chord from the centre to where the tube's edges cut the
					// circle. FillSceneGraph only calls this when the bulb diameter exceeds the
					// tube thickness, which keeps the root real. For example, radius 20 and tube
					// 10 give sqrt(400 - 25), about 19.4.
					double width = Math.Sqrt(Math.Pow(radius, 2) - Math.Pow(height, 2) / 4.0);
					PointF lower = new PointF((float) ((int) (center.X + width)), center.Y + height / 2.0f);
					PointF upper = new PointF((float) ((int) (center.X + width)), center.Y - height / 2.0f);

					float startAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(upper, center, radius, false));
					float endAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(lower, center, radius, false));

					// The sweep is negative and runs the long way round: a full turn less the gap
					// between the two join points.
					path.GraphicsPath.AddArc(bulbBounds, startAngle, -(360 - (endAngle - startAngle)));
					// The tube's bottom edge, far end and top edge bring the outline back to the
					// upper join point.
					path.GraphicsPath.AddLine(lower, new Point(right, bottom));
					path.GraphicsPath.AddLine(new Point(right, bottom), new Point(right, top));
					path.GraphicsPath.AddLine(new Point(right, top), upper);
				}
				else
				{
					// The value end lies inside the bulb, so only the part of the circle before a
					// vertical chord at x = right is drawn. The width is positive when that chord
					// lies left of the centre.
					double width = center.X - right;
					double height = Math.Sqrt(Math.Pow(radius, 2) - Math.Pow(width, 2));

					PointF upper = new PointF((float) (center.X - width), (float) (center.Y + height));
					PointF lower = new PointF((float) (center.X - width), (float) (center.Y - height));

					float startAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(upper, center, radius, false));
					float endAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(lower, center, radius, false));

					float sweepAngle;

					// Less than half the circle lies before the chord when width > 0, and more
					// than half otherwise. Each branch picks its sweep for that case.
					if (width > 0)
					{
						startAngle += 180;
						endAngle += 180;
						sweepAngle = endAngle - startAngle;
					}
					else
					{
						sweepAngle = 360 - (startAngle - endAngle);
					}

					path.GraphicsPath.AddArc(bulbBounds, startAngle, sweepAngle);
					// The chord closes the cut-off bulb.
					path.GraphicsPath.AddLine(lower, upper);
				}
			}
			else
			{
				// The radius comes from the gauge width. The centre sits one radius above the
				// tube's bottom, so the bulb rests on the start end.
				double radius = this.BulbSpan / 100.0 * gaugeBounds.Width / 2.0;
				PointF center = new PointF((float) (left + (right - left) / 2.0), (float) (bottom - radius));
				Point bulbLoc = new Point((int) (center.X - radius), (int) (center.Y - radius));
				Rectangle bulbBounds = new Rectangle(bulbLoc, new Size((int) (2.0 * radius), (int) (2.0 * radius)));

				// The value end is above the bulb's top, so the whole bulb is drawn with a gap
				// where the tube joins at the top.
				if (top <= bulbLoc.Y)
				{
					int width = right - left;
					// This is the vertical offset of the join points. It is real for the same
					// reason as in the horizontal case: the bulb diameter exceeds the tube width.
					double height = Math.Sqrt(Math.Pow(radius, 2) - Math.Pow(width, 2) / 4.0);
					PointF upper = new PointF(center.X + width / 2.0f, (float) (center.Y - height));
					PointF lower = new PointF(center.X - width / 2.0f, (float) (center.Y - height));

					float startAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(lower, center, radius, true)) - 90;
					float endAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(upper, center, radius, true)) - 90;
					
					// The arc runs from the left join point round the bottom to the right join
					// point.
					path.GraphicsPath.AddArc(bulbBounds, startAngle, 360 - (startAngle - endAngle));
					// The tube's left side, top and right side return to the right join point.
					path.GraphicsPath.AddLine(lower, new Point(left, top));
					path.GraphicsPath.AddLine(new Point(left, top), new Point(right, top));
					path.GraphicsPath.AddLine(new Point(right, top), upper);
				}
				else
				{
					// The value end lies inside the bulb, so the circle is cut by a horizontal
					// chord at y = top.
					double height = top - center.Y;
					double width = Math.Sqrt(Math.Pow(radius, 2) - Math.Pow(height, 2));

					PointF upper = new PointF((float) (center.X + width), (float) (center.Y + height));
					PointF lower = new PointF((float) (center.X - width), (float) (center.Y + height));

					float startAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(upper, center, radius, false));
					float endAngle = (float) Geometry.RadianToDegree(Geometry.AngularToCartesianReverse(lower, center, radius, false));

					// The arc covers the part of the circle below the chord.
					path.GraphicsPath.AddArc(bulbBounds, startAngle, 180 - (startAngle - endAngle));
					path.GraphicsPath.AddLine(lower, upper);
				}
			}

			return path;
		}

		/// <summary>
		/// Calculates the bounds to render and fill the indicator
		/// </summary>
		private Rectangle GetBounds(Rectangle gaugeBounds, LinearOrientation orientation)
		{
			// Extents are percentages of the cross-axis size, measured up from the bottom
			// (horizontal) or in from the left (vertical). StartExtent is measured along the axis.
			// For example, a gauge with Bottom 300 and Height 200 with Outer 55 and Inner 45 gives
			// top 190 and bottom 210, a bar 20 px thick. Nothing here clamps the result: a value
			// that maps before the start gives a negative width or height.
			int left;
			int top;
			int right;
			int bottom;

			// Set bounds based off indicator orientation
			if (orientation == LinearOrientation.Horizontal)
			{
				left = (int) (gaugeBounds.Left + gaugeBounds.Width * (this.StartExtent / 100));
				top = (int) (gaugeBounds.Bottom - gaugeBounds.Height * (this.OuterExtent / 100));
				right = (int) this.Scale.Map(base.Value);
				bottom = (int) (gaugeBounds.Bottom - gaugeBounds.Height * (this.InnerExtent / 100));
			}
			else
			{
				left = (int) (gaugeBounds.Left + gaugeBounds.Width * (this.InnerExtent / 100));
				// The vertical bar grows upward, so the mapped value is its top edge.
				top = (int) this.Scale.Map(base.Value);
				right = (int) (gaugeBounds.Left + gaugeBounds.Width * (this.OuterExtent / 100));
				bottom = (int) (gaugeBounds.Bottom - gaugeBounds.Height * (this.StartExtent / 100));
			}

			return new Rectangle(left, top, right - left, bottom - top);
		}

		/// <summary>
		/// Fills the scene graph with the elements of this indicator
		/// </summary>
		public override void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds)
		{
			// Nothing is drawn until the marker sits on a scale of a LinearGauge.
			if (this.Scale == null) return;

			// Make sure the gauge is a linear gauge
			LinearGauge linearGauge = this.Scale.Gauge as LinearGauge;

			if (linearGauge == null) return;

			LinearOrientation orientation = linearGauge.Orientation;

			Rectangle bounds = this.GetBounds(gaugeBounds, orientation);

			// Calculate bulb proportions if needed
			if (this.BulbSpan > (this.OuterExtent - this.InnerExtent))
			{

				// Bulb mode only applies when the bulb span exceeds the tube thickness (Outer
				// minus Inner). Below that, a plain box is drawn and Background is not used.
				Path path = this.GetBulbPath(bounds.Top, bounds.Bottom, bounds.Left, bounds.Right, gaugeBounds, orientation);
				// The background uses the same bulb but with the tube run to the far edge of the
				// gauge's render bounds, so the unfilled tube shows behind the bar.
				Path backgroundPath;

				// Create background bulb
				if (orientation == LinearOrientation.Horizontal)
					backgroundPath = this.GetBulbPath(bounds.Top, bounds.Bottom, bounds.Left, linearGauge.RenderBounds.Right, gaugeBounds, orientation);
				else
					backgroundPath = this.GetBulbPath(linearGauge.RenderBounds.Top, bounds.Bottom, bounds.Left, bounds.Right, gaugeBounds, orientation);

				path.BrushElement = this.BrushElement;
				path.StrokeElement = this.StrokeElement;

				backgroundPath.BrushElement = this.Background.BrushElement;
				backgroundPath.StrokeElement = this.Background.StrokeElement;

				// Add background under marker
				scene.Add(backgroundPath);

				// The bar is added after the background so it is painted over it.
				scene.Add(path);
			}
			else
			{
				Box box = new Box();
				box.Bounds = bounds;
				box.BrushElement = this.BrushElement;
				box.StrokeElement = this.StrokeElement;

				// If linear orientation is horizontal, determine percentage of length and calculate
				// number of segments from that (segment length is percentage based)
				Box[] segmentBoxes;

				if (orientation == LinearOrientation.Horizontal)
				{
					// SegmentSpan is a percent of the gauge width, and it is rescaled here to a
					// fraction of the bar's own width. For example, SegmentSpan 10 with a gauge
					// 400 wide and a bar 200 wide gives 0.1 / 0.5 = 0.2, which is five segments of
					// 40 px. A bar of zero width makes this infinite.
					double segmentSpan = this.SegmentSpan / 100 / ((double)box.Bounds.Width / gaugeBounds.Width);
					segmentBoxes = box.Segment(segmentSpan, Direction.Right);
				}
				else
				{
					// The vertical case applies the same rescaling against the heights.
					double segmentSpan = this.SegmentSpan / 100 / ((double)box.Bounds.Height / gaugeBounds.Height);
					segmentBoxes = box.Segment(segmentSpan, Direction.Upward);
				}

				// When Segment returns null, nothing is added.
				if (segmentBoxes != null)
					foreach (Box segmentBox in segmentBoxes)
					{
						segmentBox.Element = this;
						scene.Add(segmentBox);
					}
			}
		}

		#region Extent properties

		#region InnerExtent

		/// <summary>
		/// Returns or sets a value that specifies the distance from the center of the radial gauge or distance from axis of linear 
		/// gauge to starting point of useable scale, designated by starting point of gauge minus bar thickness * (inner extent / 100)
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeBarMarker_InnerExtent")]
		[DefaultValue((45d))]
		public virtual double InnerExtent
		{
			get
			{
				return this._InnerExtent;
			}
			set
			{
				this._InnerExtent = value;
			}
		}

		#endregion
		#region OuterExtent

		/// <summary>
		/// Returns or sets a value that specifies the distance from the mid point (bounds top + bounds height / 2 + bounds left + bounds width ) of the bar, designated
		/// by starting point of gauge minus bar thickness * (outer extent / 100)
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeBarMarker_OuterExtent")]
		[DefaultValue((55d))]
		public virtual double OuterExtent
		{
			get
			{
				return this._OuterExtent;
			}
			set
			{
				this._OuterExtent = value;
			}
		}

		#endregion

		#endregion

		#region public modifiers

		#region SegmentSpan

		/// <summary>
		/// Returns or sets a value that defines the percent of the axis length or radius to represent a segment of the bar. If 100, the bar will not
		/// be segmented (default for backwards compatability).
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeBarMarker_SegmentSpan")]
		[DefaultValue((100d))]
		public virtual double SegmentSpan
		{
			get
			{
				return this._SegmentSpan;
			}
			set
			{
				this._SegmentSpan = value;
			}
		}

		#endregion
		#region StartExtent

		/// <summary>
		/// Returns or sets a value that specifies the distance from the mid point (bounds top + bounds height / 2 + bounds left + bounds width ) of the bar, designated
		/// by starting point of gauge minus bar thickness * (start extent / 100)
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeBarMarker_StartExtent")]
		[DefaultValue((0d))]
		public virtual double StartExtent
		{
			get
			{
				return this._StartExtent;
			}
			set
			{
				this._StartExtent = value;
			}
		}

		#endregion
		#region BulbSpan

		/// <summary>
		/// Returns or sets a value that specifies for a bulb-and-tube appearance, the span of the
		/// bulb as a percent of the outer extent, where 0 specifies no bulb.
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeBarMarker_BulbSpan")]
		[DefaultValue((0d))]
		public virtual double BulbSpan
		{
			get
			{
				return this._BulbSpan;
			}
			set
			{
				// This only takes effect when it exceeds OuterExtent minus InnerExtent; see
				// FillSceneGraph.
				this._BulbSpan = value;
			}
		}
		#endregion
		#region Background
		/// <summary>
		/// Returns a <see cref="LinearGaugeBarMarkerBackground"/> object that is used to fill the background of the bar.
		/// </summary>
		/// <remarks>
		/// <p class="body">The <b>Background</b> will only be visible when the <see cref="BulbSpan"/> is set to a non-zero
		/// value and 'bulbs' begin to display at the end of the bar.</p>
		/// </remarks>
		[LocalizedDescription("SR_LinearGaugeBarMarker_Background")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual LinearGaugeBarMarkerBackground Background
		{
			get
			{
				return this._Background;
			}
		}

		#endregion
		#region Clone
		/// <summary>
		/// Clones the object and returns the result
		/// </summary>
		public virtual LinearGaugeBarMarker Clone()
		{
			// The copy is built without a gauge component and without a scale. Brush, stroke and
			// Background are cloned, so the copy shares none of them.
			LinearGaugeBarMarker instance = new LinearGaugeBarMarker();
			instance.InnerExtent = this.InnerExtent;
			instance.OuterExtent = this.OuterExtent;
			if (this.BrushElement != null)
				instance.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if (this.StrokeElement != null)
				instance.StrokeElement = this.StrokeElement.Clone();
			instance.SegmentSpan = this.SegmentSpan;
			instance.StartExtent = this.StartExtent;
			instance.BulbSpan = this.BulbSpan;
			instance._Background = this.Background.Clone();
			instance.Value = Value;
			return instance;
		}
		#endregion
		#endregion

		#region Private methods

		#region OnClone

		/// <summary>
		/// Collection copying is routed to the typed Clone.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
		#endregion //OnClone

		#endregion

		/// <summary>
		/// The Background is kept on the same component as the marker.
		/// </summary>
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent(gaugeComponent);

			this.Background.SetComponent(gaugeComponent);
		}
	}

	/// <summary>
	/// Base class for constructing tickmark appearance used by <see cref="GaugeScale"/> elements
	/// </summary>
	public abstract class GaugeScaleTickmarkAppearance : GaugeAppearanceObject
	{
		#region Private Members
		private bool _Visible = true;
		private double _Frequency = 1.0d;
		private double _StartExtent = 90.0d;
		private double _EndExtent = 100.0d;
		private double _PostInitial;
		private double _PreTerminal;
		private StrokeElement _StrokeElement = null;

		#endregion
		
		/// <summary>
		/// Initializes a new instance of <see cref="GaugeScaleTickmarkAppearance"/>
		/// </summary>
		protected GaugeScaleTickmarkAppearance(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
			this.StrokeElement = new StrokeElement(gaugeComponent);
		}		

		#region Public modifiers

		#region Frequency

		/// <summary>
		/// Returns or sets the frequency of each ticks in the range of 0 - 1.		
		/// </summary>
		[DefaultValue((1.0d))]
		public virtual double Frequency
		{
			get { return this._Frequency; }
			set { this._Frequency = value; }
		}

		#endregion //Frequency

		#region PostInitial

		/// <summary>
		/// Returns or sets the distance between the initial tickmark and the first background tick in percent
		/// </summary>
		[DefaultValue((0.0d))]
		public virtual double PostInitial
		{
			get { return this._PostInitial; }
			set { this._PostInitial = value; }
		}

		#endregion //PostInitial

		#region PreTerminal

		/// <summary>
		/// Returns or sets the distance between the terminal tickmark and the last background tick in percent
		/// </summary>
		[DefaultValue((0.0d))]
		public virtual double PreTerminal
		{
			get { return this._PreTerminal; }
			set { this._PreTerminal = value; }
		}

		#endregion // PreTerminal

		#region Visible

		/// <summary>
		/// Returns or sets whether the ticmarks are visible.		
		/// </summary>
		[DefaultValue((true))]
		public virtual bool Visible
		{
			get { return this._Visible; }
			set { this._Visible = value; }
		}

		#endregion //Visible

		#region StartExtent

		/// <summary>
		/// Returns or sets the percent of the extent (radial or linear) at which the tickmark will start closest to the axis
		/// </summary>
		[DefaultValue((90.0))]
		public virtual double StartExtent
		{
			get
			{
				return this._StartExtent;
			}

			set			
			{
				this._StartExtent = value;
			}
		}

		#endregion //StartExtent

		#region EndExtent
		/// <summary>
		/// Returns or sets the percent of the extent (radial or linear) at which the tickmark will end farthest from the axis
		/// </summary>
		[DefaultValue((100.0))]
		public virtual double EndExtent
		{
			get
			{
				return this._EndExtent;
			}

			set
			{
				this._EndExtent = value;
			}
		}

		#endregion //EndExtent

		#region StrokeElement

		/// <summary>
		/// Returns/Sets the <see cref="StrokeElement"/> associated with the border of the tickmarks.
		/// </summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]			
		public virtual StrokeElement StrokeElement
		{
			get { return this._StrokeElement; }
			set { this._StrokeElement = value; }
		}

		#endregion //StrokeElement

		#endregion //Public modifiers

		#region Base class overrides

		#region ToString

		/// <summary>
		/// See <see cref="GaugeComponent.ToString"/>
		/// </summary>
		public override string ToString()
		{
			return "Tickmark Appearance";
		}


		#endregion //ToString

		#endregion //Base class overrides
	}

	/// <summary>
	/// Encapsulates various tickmark appearance attributes associated with <see cref="LinearGaugeScale"/>.
	/// </summary>
	/// <seealso cref="GaugeScale.Tickmarks"/>
	/// <seealso cref="GaugeScale.MinorTickmarks"/>
	public class LinearGaugeScaleTickmarkAppearance : GaugeScaleTickmarkAppearance, System.ICloneable
	{
		#region Private Members
		private int _StartWidth = 1;
		private int _EndWidth = 1;
		private BrushElementCollection _BrushElements = new BrushElementCollection();
		private Shadow _Shadow = null;
		private LinearTickmarkZPosition _ZPosition = LinearTickmarkZPosition.BelowMarkers;
		
		#endregion //Private Members

        /// <summary>
        /// Creates a new instance of the <see cref="LinearGaugeScaleTickmarkAppearance"/> object.
        /// </summary>
        public LinearGaugeScaleTickmarkAppearance() : this(null)
        {

        }
        /// <summary>
		/// Initializes a new instance of <see cref="LinearGaugeScaleTickmarkAppearance"/>
		/// </summary>
		public LinearGaugeScaleTickmarkAppearance(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{						
			this._Shadow = new Shadow(gaugeComponent);
		}

		#region SortedPropertyNames
		/// <summary>
		/// Returns the name of the gauge properties in the appropriate sorted order that they should be displayed in the
		/// property browser. This is called for both PropertyGrid and UltraGridPropertyGrid.
		/// </summary>
		protected override string[] SortedPropertyNames
		{
			get
			{
				// Each name must match a property name exactly. A new property must be added here
				// and the array size raised.
				string[] names = new string[12] { "BrushElement", "StrokeElement", "StartExtent", "EndExtent", 
													"StartWidth", "EndWidth", "Frequency", "PreTerminal", "PostInitial",
													"Shadow", "Visible", "ZPosition"};

				return names;
			}
		}
		#endregion //SortedPropertyNames

		#region Base class overrides

		#region BrushElement

		/// <summary>
		/// Returns/Sets the primary <see cref="BrushElement"/> for the object.
		/// </summary>
		/// <remarks>
		/// <p class="body">This effectively returns the 
		/// first <see cref="BrushElement"/> in the <see cref="BrushElements"/> or returns a null reference if there are no 
		/// elements in the <see cref="BrushElements"/>.
		/// </p>
		/// </remarks>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
		public virtual BrushElement BrushElement
		{
			get
			{
				// This is null when there are no brushes.
				return (this.BrushElements != null && this.BrushElements.Count > 0) 
					? this.BrushElements[0] 
					: null;
			}
			set
			{
				// The setter replaces the whole collection with the single given brush.
				this.BrushElements.Clear();

				this.BrushElements.Add(value);
			}
		}

		#endregion //BrushElement

		#region BrushElements 

		/// <summary>
		/// Returns the collection of <see cref="BrushElement"/> instances associated with this object.
		/// </summary>
		[ PersistenceMode( PersistenceMode.InnerProperty ) ]		
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Content) ]
		[ Browsable(false) ]
		[ EditorBrowsable(EditorBrowsableState.Never) ]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		#endregion //BrushElements

		#region StartWidth

		/// <summary>
		/// Returns or sets the starting width of tickmarks.
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeScaleTickmarkAppearance_StartWidth")]
		[DefaultValue(1)]
		public virtual int StartWidth
		{
			get
			{
				return this._StartWidth;
			}
			set
			{
				this._StartWidth = value;
			}
		}

		#endregion //StartWidth

		#region EndWidth

		/// <summary>
		/// Returns or sets the end width of tickmarks. 
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeScaleTickmarkAppearance_EndWidth")]
		[DefaultValue(1)]
		public virtual int EndWidth
		{
			get
			{
				return this._EndWidth;
			}
			set
			{				
				this._EndWidth = value;
			}
		}

		#endregion //EndWidth

		#region ZPosition

		/// <summary>
		/// Determines the order that the tickmarks appear in relation to the markers and ranges.
		/// </summary>
		/// <remarks>
		/// Tick marks can be painted below the markers or ranges, above the markers or ranges
		/// or be separated so that ranges are below the tickmarks which appear below the markers.
		/// </remarks>
		[LocalizedDescription("SR_LinearGaugeScaleTickmarkAppearance_ZPosition")]
		[DefaultValue(LinearTickmarkZPosition.BelowMarkers)]
		public virtual LinearTickmarkZPosition ZPosition
		{
			get { return this._ZPosition; }
			set { this._ZPosition = value; }
		}
		#endregion // ZPosition

		#region Shadow

		/// <summary>
		/// Returns/Sets the <see cref="Shadow"/> associated with the object.
		/// </summary>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Content) ]
		[ PersistenceMode( PersistenceMode.InnerProperty ) ]		
		[LocalizedDescription("SR_LinearGaugeScaleTickmarkAppearance_Shadow")]
		public virtual Shadow Shadow
		{
			get 
			{ 
				return this._Shadow; 
			}
		}

		#endregion //Shadow

		#region ICloneable Members

		/// <summary>
		/// See <see cref="ICloneable.Clone"/>
		/// </summary>
		object ICloneable.Clone()
		{
			return this.Clone();
		}

		/// <summary>
		/// See <see cref="ICloneable.Clone"/>
		/// </summary>
		public virtual LinearGaugeScaleTickmarkAppearance Clone( )
		{
			LinearGaugeScaleTickmarkAppearance instance = new LinearGaugeScaleTickmarkAppearance();
			

			instance.StartExtent = this.StartExtent;
			instance.EndExtent = this.EndExtent;
			instance.Visible = this.Visible;
			// The copy takes this instance's gauge component, unlike the marker clones.
			instance.SetComponent(this.GaugeComponent);
			instance.Frequency = this.Frequency;
			instance.PreTerminal = this.PreTerminal;
			instance.PostInitial = this.PostInitial;

			if (this.StrokeElement != null)
				instance.StrokeElement = this.StrokeElement.Clone();

			// Only the first brush is copied; any further entries in BrushElements are not.
			if (this.BrushElement != null)
				instance.BrushElement = (this.BrushElement).OnClone() as BrushElement;

			instance.StartWidth = this.StartWidth;
			instance.EndWidth = this.EndWidth;
			// This replaces the Shadow the constructor made with a clone of this one.
			instance._Shadow = this.Shadow.Clone();

			instance.ZPosition = this.ZPosition;

			return instance;
		}

		#endregion //ICloneable Members

		#endregion //Base class overrides
	}
}
