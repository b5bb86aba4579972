namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// An annotation synchronized over time which is rendered as an ellipse.
	/// </summary>
	public class EllipseAnnotation : BoundedAnnotation
	{
		private LabelAppearance _Label;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public EllipseAnnotation(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			this._Label = new LabelAppearance(gaugeComponent);
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public EllipseAnnotation()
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

			// Bounds come from the resolved text, so a text-sized ellipse fits the label it shows.
			Rectangle bounds = this.GetBounds(text, this.Label.Font, sourceRect);

			Ellipse ellipse = new Ellipse();
			ellipse.Element = this;
			ellipse.BrushElement = this.BrushElement;
			ellipse.StrokeElement = this.StrokeElement;
			ellipse.Bounds = bounds;

			// The ellipse is added before the text so the label is drawn on top of it.
			scene.Add(ellipse);

			Text labelPrim = new Text();
			labelPrim.Bounds = bounds;
			labelPrim.BrushElement = this.Label.BrushElement;
			labelPrim.TextString = text;
			labelPrim.Font = this.Label.Font;
			// Both primitives point back to this annotation as their element.
			labelPrim.Element = this; 
			labelPrim.RotationAngle = this.Label.RotationAngle;
			scene.Add(labelPrim);
		}

		/// <summary>
		/// Returns a description of the label that will be rendered.
		/// </summary>
		[LocalizedDescription("SR_EllipseAnnotation_Label")]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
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
		public virtual EllipseAnnotation Clone()
		{
			// Starts with no component; SetComponent further down gives it the source's component.
			EllipseAnnotation annotation = new EllipseAnnotation();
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
			string result = "Ellipse Annotation";
			// Null and empty keys both leave the plain type name.
			if (this.Key != null && this.Key.Length > 0)
				result += (": " + this.Key);
			return result;
		}
	}
}
