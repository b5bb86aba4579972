namespace Infragistics.UltraGauge.Resources 
{
	using System.Drawing;
	using System.ComponentModel;
	using System.Drawing.Design;
	using Infragistics.Win.UltraWinGauge;
	using System.Drawing.Drawing2D;
	
	///<summary>
	///Defines the base class for a scale.
	///</summary>
	/// <remarks>
	/// <p class="body">
	/// Generically, a <see cref="GaugeScale"/> defines some rendering of the gauge over a specified <see cref="Axis"/>. In this way, gauges can be thought
	/// of being like a graph, where as the <see cref="GaugeScale"/> corresponds to a plot in the graph. 
	/// </p>
	/// <p class="body">
	/// While a gauge can have more than one <see cref="GaugeScale"/>, some gauges may only allow one or others may allow many, and the gauge will enforce 
	/// these rules. All scales require an <see cref="Axis"/>. Currently, only a single <see cref="Axis"/> is supported by a single <see cref="GaugeScale"/>.
	/// </p>
	/// </remarks>
	public abstract class GaugeScale : GaugeCollectionObject
	{
		private StrokeElement _StrokeElement;
		private Gauge _Gauge;

		private BrushElementCollection _BrushElements = new BrushElementCollection();
		/// <summary>
		/// A list is kept for serialization, but only the first entry is used as the scale's Axis.
		/// </summary>
		private AxisCollection _Axes = new AxisCollection();
		
		///<summary>
		///Initializes a new <see cref="GaugeScale"/>
		///</summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		protected GaugeScale(IGaugeComponent gaugeComponent) : base(gaugeComponent) 
		{ 
		}
		/// <summary>
		/// Gets or sets the <see cref="BrushElement"/> instance which controls the main fill.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[LocalizedDescription("SR_GaugeSection_BrushElement")]
		public virtual BrushElement BrushElement
		{
			get 
			{
				if (this.BrushElements != null && this.BrushElements.Count > 0)
				{
					return this.BrushElements[0];
				}

				return null;
			}
			set
			{
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}

		}
		/// <summary>
		/// The <see cref="BrushElement"/> instances are layered according to the order in which they are added to the collection.
		/// </summary>
		/// <seealso cref="BrushElement"/>
		/// <seealso cref="BrushElementCollection"/>
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public BrushElementCollection BrushElements { get { return this._BrushElements; } }

		
		///<summary>
		///Gets or sets the <see cref="StrokeElement"/>
		///</summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[LocalizedDescription("SR_GaugeSection_StrokeElement")]
		public virtual StrokeElement StrokeElement
		{
			get { return this._StrokeElement; }
			set { this._StrokeElement = value; }
		}
		///<summary>
		///Gets or sets the axis for the section
		///</summary>
		[LocalizedDescription("SR_GaugeSection_Scale")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual Axis Axis
		{
			get 
			{
				// Returns null for an empty collection, and callers such as GaugeRange pass that
				// null on as the axis.
				if (this.Axes != null && this.Axes.Count > 0) 
				{
					return this.Axes[0];
				}
				return null;
			}

			set
			{
				// Assigning drops every earlier axis so that the single-axis rule holds.
				this.Axes.Clear();
				this.Axes.Add(value);
			}
			
		}
	
		///<summary>
		///Gets the collection of axes.
		///</summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		public virtual AxisCollection Axes { get { return this._Axes; } }
        
		internal void SetGauge(Gauge gauge) 
		{
			// Internal; the owning gauge calls this again before each render.
			this._Gauge = gauge;
		}

		///<summary>
		///Gets the <see cref="Gauge"/> instance which will be drawing this instance.
		///</summary>
		[Browsable(false)]
		public virtual Gauge Gauge { get { return this._Gauge; } }

		///<summary>
		///Prepares the section to be rendered in the scene graph. All subclasses of the <see cref="GaugeScale"/> must override this method.
		///</summary>
		///<param name="sceneGraph">The scene collection in which to render.</param>
		///<param name="gaugeBounds">The total bounds in which the <see cref="Gauge"/> spans.</param>
		public abstract void FillSceneGraph(PrimitiveCollection sceneGraph, Rectangle gaugeBounds);
	}
}
