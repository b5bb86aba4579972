namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;
	using System.Drawing.Design;

	/// <summary>
	/// Defines the base class for gauge markers which are embedded within gauge component.
	/// </summary>
	/// <remarks>
	/// <p class="body">Markers are used to indicate specific values contained within a gauge scale. They can also contain the ability
	/// to respond more like an analog dial instead of a digital dial. This is done by setting the property <b>Response.Enabled</b> to true. 
	/// The <b>Precision</b> property sets the precision to which the value is rounded; a value of 0 leaves the value unrounded.</p>
	/// 
	/// <seealso cref="LinearGaugeMarkerCollection"/>
	/// </remarks>
	public abstract class GaugeMarker : GaugeCollectionObject 
	{
		/// <summary>
		/// Created once in the constructor and exposed read-only, so the response object lives as
		/// long as the marker.
		/// </summary>
		private GaugeMarkerResponse _Response;
		private StrokeElement _StrokeElement;
		private object _Value;
		private object _Precision;

		private BrushElementCollection _BrushElements = new BrushElementCollection();
		private bool _Visible = true;

		/// <summary>
		/// Instantiates a new <see cref="GaugeMarker"/>
		/// </summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		protected GaugeMarker(IGaugeComponent gaugeComponent) : base(gaugeComponent) 
		{
			// Set through the virtual property, so a subclass override of StrokeElement runs
			// during base construction.
			this.StrokeElement = new StrokeElement(gaugeComponent);
			// Passes this as the axis provider; when a subclass does not implement IHaveAxis the
			// cast gives null and the response cannot find an axis.
			this._Response = new GaugeMarkerResponse(gaugeComponent, this as IHaveAxis);
		}
		/// <summary>
		/// Gets the <see cref="GaugeMarkerResponse"/> instance which controls the dynamic response of the marker upon changes to the marker's value.
		/// </summary>
		[LocalizedDescription("SR_GaugeMarker_Response")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual GaugeMarkerResponse Response { get { return this._Response; } }
		/// <summary>
		/// Gets or sets the <see cref="StrokeElement"/> used to stroke the marker's outline.
		/// </summary>
		[LocalizedDescription("SR_GaugeMarker_StrokeElement")]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual StrokeElement StrokeElement
		{
			get { return this._StrokeElement; }
			set { this._StrokeElement = value; }
		}
		/// <summary>
		/// Gets or sets the <see cref="BrushElement"/> instance which controls the main fill.
		/// </summary>
		[LocalizedDescription("SR_GaugeMarker_BrushElement")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			// Reads the first brush only; further brushes in the collection are layered but not
			// reachable here.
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
				// Assigning replaces every layered brush with the single value, and a null value
				// is added as an entry rather than clearing the list.
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}

		}
		/// <summary>
		/// The <see cref="BrushElement"/> instances are layered according to the order in which they are added to the collection.
		/// </summary>
		/// <seealso cref="BrushElement"/>
		/// <seealso cref="BrushElementCollection"/>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[Browsable(false)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		[PersistenceMode(PersistenceMode.InnerProperty)]

		public BrushElementCollection BrushElements { get { return this._BrushElements; } }
		/// <summary>
		/// Gets or sets the value indicated by the <see cref="GaugeMarker"/>.
		/// </summary>
		/// <remarks>
		/// <p class="body">
		/// If the <see cref="GaugeMarkerResponse.Enabled"/> property is set to true on the <see cref="Response"/> instance, the marker does not jump to 
		/// a new <see cref="Value"/> but responds to it over time.</p>
		/// </remarks>
		[Editor(@"Infragistics.UltraGauge.Resources.Editor.ScalarValueEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
		[TypeConverter(typeof(ScalarValueConverter))]
		public virtual object Value
		{
			get { return this._Value; }
			set 
			{ 
				// The raw value is stored even when a response is running, so Value always reports
				// the target and never the in-between position.
				this._Value = value; 

				// With the response on, redraws come from the response timer, so no immediate
				// invalidate happens here.
				if (this.Response.Enabled) 
				{
					this.Response.NewValue(value);
				}
				else
				{
					this.Invalidate();
				}
			}
		}
		/// <summary>
		/// Gets or sets the precision to which the marker's value is rounded.
		/// </summary>
		/// <remarks>
		/// <p class="body">
		/// Setting this property to 0 leaves the <see cref="Value"/> unrounded.
		/// Decimals can be used to round to finer steps, for example, you could round to inches or tenths of an inch.
		/// </p>
		/// </remarks>
		[TypeConverter(typeof(ScalarValueConverter))]
		[LocalizedDescription("SR_GaugeMarker_Precision")]
		[Editor(@"Infragistics.UltraGauge.Resources.Editor.ScalarValueEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
		public virtual object Precision
		{
			get { return this._Precision; }
			// Stored as given with no validation; the rounding in LinearGaugeMarker.Map skips it
			// when it converts to NaN or zero.
			set { this._Precision = value; }
		}
		/// <summary>
		/// Gets or sets if the <see cref="GaugeMarker"/> is visible.
		/// </summary>
		[DefaultValue(true)]
		[LocalizedDescription("SR_GaugeMarker_Visible")]
		public virtual bool Visible
		{
			get { return this._Visible; }
			set { this._Visible = value; }
		}

		/// <summary>
		/// Prepares the marker to be rendered into the scene graph. All subclasses of the <see cref="GaugeMarker"/> must override this method.
		/// </summary>
		/// <param name="scene">The scene collection in which to render.</param>
		/// <param name="gaugeBounds">The gauge outer bounds.</param>
		public abstract void FillSceneGraph(Infragistics.Win.UltraWinGauge.PrimitiveCollection scene, System.Drawing.Rectangle gaugeBounds);
		
		/// <summary>
		/// Overriden. Sets the <see cref="IGaugeComponent"/> provider.
		/// </summary>
		/// <remarks>
		/// <p class="body">
		/// This method passes the <see cref="IGaugeComponent"/> onto various gauge primitives and object.
		/// </p>
		/// </remarks>
		/// <param name="gaugeComponent">The <see cref="IGaugeComponent"/> used to pass on to lower-level gauge primitives.</param>
		public override void SetComponent(IGaugeComponent gaugeComponent) 
		{
			// The base call runs first so GaugeComponent holds the new provider before it is
			// passed down to the child elements.
			base.SetComponent(gaugeComponent);
            if (this.BrushElement != null)
            {
                this.BrushElement.SetComponent(this.GaugeComponent);
            }
			if (this.StrokeElement != null) 
			{
				this.StrokeElement.SetComponent(this.GaugeComponent);
			}
			// Response is never null after construction, so no check is needed.
			this.Response.SetComponent(gaugeComponent);
		}
	}
}
