namespace Infragistics.UltraGauge.Resources 
{
    using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Represents a linear gauge which contains scale on a single linear axis. A <see cref="GaugeMarker"/> is a small line or shape along the linear axis.
	/// </summary>
	public class LinearGauge : Gauge
	{
		private LinearGaugeScaleCollection _Scales;
		
		///<summary>
		///Initializes a new <see cref="LinearGauge"/>.
		///</summary>
		public LinearGauge() : this(null) {}

		/// <summary>
		/// Instantiates a <see cref="LinearGauge"/>.
		/// </summary>
		/// <param name="gaugeComponent">Used to access gauge embedded resources (such as brush images). <see langword="null"/> is a valid value.</param>
		///<remarks>A <see langword="null"/> <paramref name="gaugeComponent"/> cannot access embedded resources within the component.<para></para>
		///<b>For developers:</b> In almost all cases, it is safe to pass the containing gauge component, such as <see cref="UltraGauge.Gauge"/> here.
		///</remarks>
		public LinearGauge(IGaugeComponent gaugeComponent) : base(gaugeComponent) 
		{
			this._Scales = new LinearGaugeScaleCollection(gaugeComponent);
			// Each scale is bound back to this gauge as soon as the collection exists.
			this.Scales.SetGauge(this);
		}
		///<summary>
		///Each <see cref="Gauge"/> has an exposed collection of <see cref="GaugeScale"/> instances.
		///</summary>
		/// <remarks>
		/// <p class="body">Some gauge types do not have the ability to have more than one <see cref="GaugeScale"/> whereas other types do. <see cref="LinearGauge"/> and the
		/// <see cref="RadialGauge"/> both support multiple scales, so the <see cref="Scales"/> property provides access to the collection of those instances.</p>
		/// </remarks>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[LocalizedDescription("SR_LinearGauge_Scales")]
		public virtual LinearGaugeScaleCollection Scales
		{
			get { return this._Scales; }
		}
		/// <summary>
		/// Gets or sets the orientation of the gauge.
		/// </summary>
		[DefaultValue(LinearOrientation.Horizontal)]
		[LocalizedDescription("SR_LinearGauge_Orientation")]
		public virtual LinearOrientation Orientation
		{
			get 
			{
				return this._Orientation;
			}
			set 
			{
				this._Orientation = value;
			}
		}
		/// <summary>
		/// Left unset, this is the enum's zero member; the DefaultValue attribute assumes that is
		/// Horizontal.
		/// </summary>
		private LinearOrientation _Orientation;
		/// <summary>
		/// Prepares the scene for rendering into the scene graph by the UltraGauge.
		/// </summary>
		/// <remarks>
		/// <p class="body">Users should never call this method. It is meant to be overriden by subclasses. It is used by draw into the scene graph.</p>
		/// </remarks>
		/// <param name="scene">The collection of primitives which should be filled.</param>
		public override void FillSceneGraph(PrimitiveCollection scene)
		{
			// The base draws first so that scales are layered over the gauge's own background.
			base.FillSceneGraph (scene);

			// The foreach cast throws if the collection holds an item that is not a
			// LinearGaugeScale.
			foreach(LinearGaugeScale scale in this.Scales) 
			{
				// The gauge is re-bound on every render, so scales taken from another collection
				// still draw for this gauge.
				scale.SetGauge(this);
				scale.FillSceneGraph(scene, this.RenderBounds);
			}
		}

		///<summary>
		///Returns a clone of the <see cref="LinearGauge"/>.
		///</summary>
		///<returns>A new <see cref="LinearGauge"/> instance with identical property state to the current instance.</returns>
		public virtual LinearGauge Clone()
		{
			LinearGauge g = new LinearGauge();
			
			g.Bounds = this.Bounds;
			g.BoundsMeasure = this.BoundsMeasure;
			if (this.BrushElement != null)
			{
				// The brush is cloned rather than shared, so later edits to the copy leave the
				// original unchanged.
				g.BrushElement = (this.BrushElement.OnClone() as BrushElement);
			}
			// SetComponent runs before the scales are assigned, so the cloned scales keep whatever
			// component their own clone gave them.
			g.SetComponent(this.GaugeComponent);
			g.Key = this.Key;
			g.RenderBounds = this.RenderBounds;
			if (this.StrokeElement != null) 
			{
				g.StrokeElement = this.StrokeElement.Clone();
			}
			// The field is assigned directly, so SetGauge is not called here; the first
			// FillSceneGraph binds the scales to this gauge.
			g._Scales = (this.Scales.Clone() as LinearGaugeScaleCollection);
			g.Orientation = this.Orientation;
			g.Visible = this.Visible;
			g.CornerExtent = this.CornerExtent;
			
			return g;
		}

		/// <summary>
		/// Overriden. Returns a clone of the <see cref="LinearGauge"/>.
		/// </summary>
		/// <returns>A new <see cref="LinearGauge"/> instance with identical property state to the current instance.</returns>
		protected internal override GaugeCollectionObject OnClone() 
		{
			
			return this.Clone();
		}
		
		/// <summary>
		/// Overriden. Returns the name of the <see cref="LinearGauge"/>.
		/// </summary>
		/// <returns>Returns the name of the instance.</returns>
		public override string ToString() 
		{
			return "Linear Gauge";
		}
	}
}
