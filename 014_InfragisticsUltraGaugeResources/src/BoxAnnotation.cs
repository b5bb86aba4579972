namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// An annotation synchronized over time which is rendered as a box.
	/// </summary>
	public class BoxAnnotation : BoundedAnnotation
	{
		/// <summary>
		/// Zero keeps the corners square.
		/// </summary>
		private double _CornerExtent;
		private LabelAppearance _Label;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public BoxAnnotation(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			this._Label = new LabelAppearance(gaugeComponent);
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public BoxAnnotation()
			:
			this(null)
		{
		}

		/// <summary>
		/// Creates a blueprint scene graph to be rendered.
		/// </summary>
		/// <param name="scene">Receives primitives</param>
		/// <param name="sourceRect">The dimensions of the area being rendered.</param>
		public override void Render(PrimitiveCollection scene, Rectangle sourceRect)
		{
			// The format keywords are resolved against the owning component, with no context table
			// passed.
			string text = LabelFormatter.ReplaceKeywords(this.GaugeComponent,
				null,
				this.Label.FormatString
				);

			// Bounds come from the resolved text, so a text-sized box fits the label it shows.
			Rectangle bounds = this.GetBounds(text, this.Label.Font, sourceRect);

			Box box = new Box();
			box.Element = this;
			box.BrushElement = this.BrushElement;
			box.StrokeElement = this.StrokeElement;
			box.Bounds = bounds;
			// Passed through unchanged; the Box primitive reads it as a percentage of the height
			// or width.
			box.CornerExtent = this.CornerExtent;
			// The box is added before the text so the label is drawn on top of it.
			scene.Add(box);

			Text labelPrim = new Text();
			labelPrim.Bounds = bounds;
			labelPrim.BrushElement = this.Label.BrushElement;
			labelPrim.TextString = text;
			labelPrim.Font = this.Label.Font;
			labelPrim.Element = this; 
			labelPrim.RotationAngle = this.Label.RotationAngle;
			scene.Add(labelPrim);
		}

		/// <summary>
		/// Returns or sets the radius of the circle used to fillet the corners specified as a percentage of the height or width of the element.
		/// </summary>
		[DefaultValue(0.0)]
		[LocalizedDescription("SR_BoxAnnotation_CornerExtent")]
		public virtual double CornerExtent
		{
			get
			{
				return this._CornerExtent;
			}
			set
			{
				this._CornerExtent = value;
			}
		}

		/// <summary>
		/// Returns a description of the label that will be rendered.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[LocalizedDescription("SR_BoxAnnotation_Label")]
		public virtual LabelAppearance Label
		{
			get
			{
				return this._Label;
			}
		}

		/// <summary>
		/// Clones this instance.
		/// </summary>
		public virtual BoxAnnotation Clone()
		{
			// Starts with no component; SetComponent further down gives it the source's component.
			BoxAnnotation annotation = new BoxAnnotation();
			annotation.Bounds = this.Bounds;
			annotation.BoundsMeasure = this.BoundsMeasure;
			if (this.BrushElement != null)
				annotation.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if (this.StrokeElement != null)
				annotation.StrokeElement = this.StrokeElement.Clone();
			annotation.SetComponent(this.GaugeComponent);
			annotation.Visible = this.Visible;
			annotation.Key = this.Key;
			// Assigned to the field because Label has no setter.
			annotation._Label = this.Label.Clone();
			annotation.CornerExtent = this.CornerExtent;
			return annotation;
		}

		/// <summary>
		/// Clones this object.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}

		public override string ToString()
		{
			string result = "Box Annotation";
			// Null and empty keys both leave the plain type name.
			if (this.Key != null && this.Key.Length > 0)
				result += (": " + this.Key);
			return result;
		}
	}
}
