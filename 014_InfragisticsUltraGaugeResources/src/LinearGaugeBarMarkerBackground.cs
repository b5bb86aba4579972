namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;

	///<summary>
	///Defines the background within which <see cref="LinearGaugeBarMarker"/> elements will be rendered.
	///</summary>
	public class LinearGaugeBarMarkerBackground : GaugeAppearanceObject, System.ICloneable
	{
		/// <summary>
		/// Instantiates a <see cref="LinearGaugeBarMarkerBackground"/>.
		/// </summary>
		public LinearGaugeBarMarkerBackground() : this(null) { }

		/// <summary>
		/// Instantiates a <see cref="LinearGaugeBarMarkerBackground"/>.
		/// </summary>
		/// <param name="gaugeComponent">Used to acccess embedded resources (such as brush images). <see langword="null"/> is a valid value.</param>
		///<remarks>A <see langword="null"/> <paramref name="gaugeComponent"/> cannot access embedded resources within the component.<para></para>
		///<b>For developers:</b> In almost all cases, it is safe to pass the containing gauge component, such as <see cref="UltraGauge.Gauge"/> here.
		///</remarks>
		public LinearGaugeBarMarkerBackground(IGaugeComponent gaugeComponent) : base(gaugeComponent) 
		{
			// The stroke starts from the given component so that it can load embedded resources.
			this.StrokeElement = new StrokeElement(gaugeComponent);
		}
		
		///<summary>
		///Gets or sets the <see cref="StrokeElement"/> used to stroke the border.
		///</summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[LocalizedDescription("SR_LinearGaugeBarMarkerBackground_StrokeElement")]
		public virtual StrokeElement StrokeElement
		{
			get { return this._StrokeElement; }
			// No Invalidate here, so a new stroke shows only after another redraw.
			set { this._StrokeElement = value; }
		}
		/// <summary>
		/// Gets or sets the <see cref="BrushElement"/> instance which controls the main fill.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[LocalizedDescription("SR_LinearGaugeBarMarkerBackground_BrushElement")]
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
		
		#region Privates

		private StrokeElement _StrokeElement;

		private BrushElementCollection _BrushElements = new BrushElementCollection();
		#endregion

		///<summary>
		///Creates a deep copy of <see cref="LinearGaugeBarMarkerBackground"/> instance.
		///</summary>
		///<returns>A deep copy of the current <see cref="LinearGaugeBarMarkerBackground"/>.</returns>
		public virtual LinearGaugeBarMarkerBackground Clone()
		{
			LinearGaugeBarMarkerBackground c = new LinearGaugeBarMarkerBackground();

			// The component is set first so that the cloned elements can resolve resources through
			// it.
			c.SetComponent(this.GaugeComponent);

			if (this.BrushElement != null)
			{
				// Only the first brush is copied; other layered brushes are not carried over to
				// the clone.
				c.BrushElement = (this.BrushElement.OnClone() as BrushElement);
			}
			if (this.StrokeElement != null) 
			{
				c.StrokeElement = this.StrokeElement.Clone();
			}
			return c;
		}


		/// <summary>
		/// Explicit implementation so that the public Clone can return the typed instance.
		/// </summary>
		object System.ICloneable.Clone()
		{
			return this.Clone();
		}

		
	}
}
