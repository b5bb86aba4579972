namespace Infragistics.UltraGauge.Resources {
	using System.ComponentModel;
	using System.Drawing;
	using Infragistics.Win.UltraWinGauge;

	/// <summary>
	/// Defines settings for a label.
	/// </summary>
	public class LabelAppearance : GaugeAppearanceObject
	{
		/// <summary>
		/// The default keyword string is handed to LabelFormatter at render time.
		/// </summary>
		private string _FormatString = FORMATSTRING_DEFAULT;
		/// <summary>
		/// Shares the Text primitive's default Font instance until a new font is assigned.
		/// </summary>
		private Font _Font = Text.FONT_DEFAULT;
		private const string FORMATSTRING_DEFAULT = "<DATA_VALUE:0>";
		private BrushElementCollection _BrushElements = new BrushElementCollection();

		/// <summary>
		/// Zero means unrotated, matching the DefaultValue attribute.
		/// </summary>
		private double _RotationAngle = 0;

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public LabelAppearance() : this(null)
		{
		}

		/// <summary>
		/// Constructs a new instance.
		/// </summary>
		public LabelAppearance(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets an expression describing how the label should be formatted.
		/// </summary>
		[LocalizedDescription("SR_LabelAppearance_FormatString")]
		[DefaultValue(FORMATSTRING_DEFAULT)]
		public virtual string FormatString
		{
			get
			{
				return this._FormatString;
			}
			set
			{
				this._FormatString = value;
			}
		}

		/// <summary>
		/// Returns or sets the font to be used when rendering the label.
		/// </summary>
		[LocalizedDescription("SR_LabelAppearance_Font")]
		[DefaultValue(typeof(Font), "Arial, 8pt")]
		public virtual Font Font
		{
			get
			{
				return this._Font;
			}
			set
			{
				this._Font = value;
			}
		}

		/// <summary>
		/// Returns or sets the <see cref="Infragistics.Win.UltraWinGauge.BrushElement"/> to use when rendering the label's text.
		/// </summary>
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
				// Replaces every brush with the one value.
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}
		}

		/// <summary>
		/// Returns list of <see cref="Infragistics.Win.UltraWinGauge.BrushElement"/> objects.
		/// </summary>
		[Browsable(false)]
		[PersistenceMode(Infragistics.Win.UltraWinGauge.PersistenceMode.InnerProperty)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		/// <summary>
		/// Gets or sets the angle by which the text is rotated. The default rotation angle is zero.
		/// </summary>
		[LocalizedDescription("SR_LabelAppearance_RotationAngle")]
		[DefaultValue(0.0)]
		public virtual double RotationAngle
		{
			get
			{
				return this._RotationAngle;
			}
			set
			{
				this._RotationAngle = value;
			}
		}

		/// <summary>
		/// Creates a copy of this object.
		/// </summary>
		public virtual LabelAppearance Clone()
		{
			// Copies the brush and the font rather than sharing them with the source label.
			LabelAppearance label = new LabelAppearance();
			if (this.BrushElement != null)
                label.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if (this.Font != null)
                label.Font = this.Font.Clone() as Font;
			label.FormatString = this.FormatString;
			// The component is copied over, so the clone invalidates the same owner as the source.
			label.SetComponent(this.GaugeComponent);
			label.RotationAngle = this.RotationAngle;
			return label;
		}
	}
}
