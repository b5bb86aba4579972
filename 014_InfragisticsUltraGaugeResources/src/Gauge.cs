namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Represents the root of a gauge addressable by the application.
	/// </summary>
	public abstract class Gauge : GaugeCollectionObject
	{
		/// <summary>
		/// Set by the owner before FillSceneGraph, which then overwrites it with the bounds after
		/// the margin is taken off.
		/// </summary>
		Rectangle _RenderBounds;
		private Rectangle _Bounds;
		private Measure _BoundsMeasure;
		private StrokeElement _StrokeElement;
		private Margin _Margin;

		BrushElementCollection _BrushElements = new BrushElementCollection();

		private System.Drawing.Drawing2D.SmoothingMode _SmoothingMode;

		private double _CornerExtent;

		private bool _Visible = true;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected Gauge() : this( null )
		{
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected Gauge(
			IGaugeComponent gaugeComponent
			)
			: base( gaugeComponent )
		{
			this.StrokeElement = new StrokeElement( gaugeComponent );
			// Default margin of 2 on every side, in whatever Measure the Margin uses by default.
			this.Margin = new Margin( 2, 2, 2, 2 );
			// Margin is created with no component, so it is attached here.
			this.Margin.SetComponent( gaugeComponent );
		}

		protected internal Rectangle RenderBounds
		{
			get
			{
				return this._RenderBounds;
			}
			set
			{
				_RenderBounds = value;
			}
		}

		/// <summary>
		/// Creates a blueprint scene graph to be rendered.
		/// </summary>
		/// <param name="scene">Empty collection to receive primitives.</param>
		/// <remarks>
		/// <p class="body">
		/// The <see cref="UltraGauge"/> 'control' must be associted wit the gauge.
		/// It may then handing of invalidation/change notifications to the <b>UltraGauge</b>.
		/// Typically, it will reset the scene and can use that hook to initialize any primitives
		/// necessary to render the gauge.
		/// </p>
		/// </remarks>
		public virtual void FillSceneGraph(PrimitiveCollection scene)
		{
			Box box = new Box();

			//---------------------------------------
			if (Bounds == Rectangle.Empty)
			{
				// An empty Bounds lets the gauge fill the area the owner gave in RenderBounds.
				box.Bounds = RenderBounds;		// this is to support Bounds Measure
			}
			else
			{
				switch (this.BoundsMeasure)
				{
					case Measure.Percent:
						// Percent bounds are resolved against the current RenderBounds, which is
						// replaced with the result.
						box.Bounds = RenderBounds = Geometry.ResolvePixelBounds(RenderBounds, this.Bounds);
						break;
					case Measure.Pixels:
						box.Bounds = RenderBounds = Bounds;
						break;
				}
			}
			//---------------------------------------

			GraphicsContext graphicsContext = new GraphicsContext();

			// Don't set the default value
			if (this.SmoothingMode != System.Drawing.Drawing2D.SmoothingMode.Default)
				graphicsContext.SetSmoothingMode(this.SmoothingMode);

			// The graphics context goes in before the box so its smoothing setting is in place
			// when the box is drawn.
			scene.Add(graphicsContext);

			// Pixel margins are taken off each edge. Example: 0,0,100,100 with a margin of 2 on
			// every side gives 2,2,96,96.
			if (this.Margin.Measure == Measure.Pixels)
				box.Bounds = RenderBounds = new Rectangle(
					(int)(RenderBounds.Left + Margin.Left),
					(int)(RenderBounds.Top + Margin.Top),
					(int)(RenderBounds.Width - Margin.Left - Margin.Right),
					(int)(RenderBounds.Height - Margin.Top - Margin.Bottom)
					);
			else
			{
				// Percent margins scale with the size. Example: a width of 200 with left and right
				// at 5 gives 10 pixels each, so the width becomes 180.
				double pixelsPerPercentWidth = this.RenderBounds.Width / 100.0;
				double pixelsPerPercentHeight = this.RenderBounds.Height / 100.0;

				double pixelValueLeft = Margin.Left * pixelsPerPercentWidth;
				double pixelValueTop = Margin.Top * pixelsPerPercentHeight;

				box.Bounds = RenderBounds = new Rectangle(
					(int)(RenderBounds.Left + pixelValueLeft),
					(int)(RenderBounds.Top + pixelValueTop),
					(int)(RenderBounds.Width - pixelValueLeft - (Margin.Right * pixelsPerPercentWidth)),
					(int)(RenderBounds.Height - pixelValueTop - (Margin.Bottom * pixelsPerPercentHeight))
					);
			}

			box.BrushElement = this.BrushElement;
			box.StrokeElement = this.StrokeElement;

			box.Element = this; // hook box element to gauge.
			box.CornerExtent = this.CornerExtent;
			// The box is added last, after the context and with the final bounds.
			scene.Add(box);
		}

		/// <summary>
		/// Returns or sets a Rectangle that specifies the location and size of a gauge.
		/// </summary>
		[LocalizedDescription("SR_Gauge_Bounds")]
		[DefaultValue(typeof(Rectangle), "0, 0, 0, 0")]
		public virtual Rectangle Bounds
		{
			get
			{
				return this._Bounds;
			}
			set
			{
				this._Bounds = value;
			}
		}

		/// <summary>
		/// Returns or sets a Measure that specifies whether the bounds rectangle is in percents or pixels. Default is Pixels.
		/// </summary>
		[LocalizedDescription("SR_Gauge_BoundsMeasure")]
		[DefaultValue(Measure.Pixels)]
		public virtual Measure BoundsMeasure
		{
			get
			{
				return this._BoundsMeasure;
			}
			set
			{
				this._BoundsMeasure = value;
			}
		}

		/// <summary>
		/// Returns or sets an object defining the brushstyle of a gauge.
		/// </summary>
		[LocalizedDescription("SR_Gauge_BrushElement")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			get
			{
				if (this.BrushElements != null && this.BrushElements.Count > 0)
					return this.BrushElements[0];
				else
					return null;
			}
			set
			{
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}
		}

		/// <summary>
		/// Returns list of <see cref="Infragistics.Win.UltraWinGauge.BrushElement"/> objects.
		/// </summary>
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		/// <summary>
		/// Returns or sets an object defining the appearance of the border of the gauge.
		/// </summary>
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[LocalizedDescription("SR_Gauge_StrokeElement")]
		public virtual StrokeElement StrokeElement
		{
			get
			{
				return this._StrokeElement;
			}
			set
			{
				this._StrokeElement = value;
			}
		}

		/// <summary>
		/// Returns or sets an object defining the margins of the gauge.
		/// </summary>
		[DefaultValue(typeof(Margin), "2.0, 2.0, 2.0, 2.0")]
		[LocalizedDescription("SR_Gauge_Margin")]
		public virtual Margin Margin
		{
			get
			{
				return this._Margin;
			}
			set
			{
				this._Margin = value;
			}
		}

		/// <summary>
		/// Smoothing mode used for rendering this gauge and all its components.
		/// </summary>
		[LocalizedDescription("Smoothing mode used for rendering this gauge and all its components.")]
		[DefaultValue(System.Drawing.Drawing2D.SmoothingMode.Default)]
		public virtual System.Drawing.Drawing2D.SmoothingMode SmoothingMode
		{
			get
			{
				return this._SmoothingMode;
			}
			set
			{
				this._SmoothingMode = value;
			}
		}

		/// <summary>
		/// Returns or sets a Boolean value that determines, whether the gauge is visible. Default value is True.
		/// </summary>
		[LocalizedDescription("SR_Gauge_Visible")]
		[DefaultValue(true)]
		public virtual bool Visible
		{
			get
			{
				return this._Visible;
			}
			set
			{
				this._Visible = value;
			}
		}

		/// <summary>
		/// Returns or sets the radius of the circle used to fillet the corners specified as a percentage of the height or width of the element.
		/// </summary>
		[DefaultValue(0.0)]
		public virtual double CornerExtent
		{
			get
			{
				return this._CornerExtent;
			}
			set
			{
				this._CornerExtent = value;
				// Only this setter invalidates; the other Gauge setters do not.
				this.Invalidate();
			}
		}
	}
}
