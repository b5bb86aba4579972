namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Defines behavior of an annotaion whose bounds and appearance can be configured.
	/// </summary>
	public abstract class BoundedAnnotation : GaugeAnnotation
	{
		/// <summary>
		/// Empty by default, which makes GetBounds size the annotation to its text.
		/// </summary>
		Rectangle _Bounds;
		/// <summary>
		/// Pixels is the default enum value, matching the DefaultValue attribute.
		/// </summary>
		Measure _BoundsMeasure;
		StrokeElement _StrokeElement;

		BrushElementCollection _BrushElements = new BrushElementCollection();


		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		protected BoundedAnnotation(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			// Created with the same component the annotation gets, so the stroke can invalidate
			// the same owner.
			this._StrokeElement = new StrokeElement(gaugeComponent);
		}

		/// <summary>
		/// Returns or sets a Rectangle specifying the bounds of this object.
		/// </summary>
		[DefaultValue(typeof(Rectangle), "0, 0, 0, 0")]
		[LocalizedDescription("SR_BoundedAnnotation_Bounds")]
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
		/// Returns or sets a value that specifies whether the bounds are in pixels or percentages.
		/// </summary>
		[LocalizedDescription("SR_BoundedAnnotation_Measure")]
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
		/// Calculates bounds of an area to draw the annotation based on the specified text.
		/// </summary>
		/// <param name="text">Text to render.</param>
		/// <param name="font">The font to be used to render that text.</param>
		/// <param name="sourceRect">Area within which to render the annotation.</param>
		/// <returns>Bounds rectangle in pixels</returns>
		protected virtual Rectangle GetBounds(string text, Font font, Rectangle sourceRect)
		{
			Rectangle bounds;
			// Percent bounds are relative to sourceRect. Example: a source of 0,0,200,100 with
			// bounds 10,20,50,50 gives 20,20,100,50; fractions are truncated.
			if (this.BoundsMeasure == Measure.Percent)
			{
				bounds = new Rectangle(
					(int)(sourceRect.Left + (sourceRect.Width * (this.Bounds.Left / 100.0))),
					(int)(sourceRect.Top + (sourceRect.Height * (this.Bounds.Top / 100.0))),
					(int)(sourceRect.Width * (this.Bounds.Width / 100.0)),
					(int)(sourceRect.Height * (this.Bounds.Height / 100.0))
					);
			}
			else
			{
				// Pixel bounds are used as is and do not move with sourceRect.
				bounds = this.Bounds;
			}

			// if no width and height was specified, then use this text size
			if (bounds.Size == Size.Empty)
				bounds.Size = Size.Round(Geometry.Inflate(Platform.GetStringSizePixels(text, font), 1.1f));

			return bounds;
		}

		/// <summary>
		/// Returns or sets an object defining the color and brushstyle of the baack of a shape.
		/// </summary>
		/// <remarks>
		/// <p class="body">The default value of this property is null.</p>
		/// </remarks>
		[LocalizedDescription("SR_BoundedAnnotation_BrushElement")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			get
			{
				// The single-brush property is a view of the first entry in BrushElements.
				if (this.BrushElements != null && this.BrushElements.Count > 0)
					return this.BrushElements[0];
				else
					return null;
			}
			set
			{
				// Replaces every brush with the one value; setting null leaves a null entry, if
				// the collection accepts it.
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}
		}

		/// <summary>
		/// Returns list of <see cref="Infragistics.Win.UltraWinGauge.BrushElement"/> objects.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		/// <summary>
		/// Returns or sets an object defining the color and brushstyle of the border of a shape.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[LocalizedDescription("SR_BoundedAnnotation_StrokeElement")]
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
	}
}
