using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Text primitive: a string filled with its BrushElement, centred in Bounds (or, when Bounds
	/// has no size, centred on its location) and turned by RotationAngle degrees.
	/// </summary>
	public class Text : PrimitiveShape
	{
		/// <summary>
		/// The font used by labels that set none.
		/// </summary>
		public static readonly Font FONT_DEFAULT = new Font(FontFamily.GenericSansSerif, 8.25f);

		private Rectangle _Bounds;
		private string _TextString;
		private Font _Font = FONT_DEFAULT;
		private double _RotationAngle;

		/// <summary>
		/// Text objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Text()
		{
		}

		/// <summary>
		/// The box the text is centred in; with an empty size, Location is the text centre.
		/// </summary>
		public virtual Rectangle Bounds
		{
			get { return this._Bounds; }
			set { this._Bounds = value; }
		}

		/// <summary>
		/// The string to draw.
		/// </summary>
		public virtual string TextString
		{
			get { return this._TextString; }
			set { this._TextString = value; }
		}

		/// <summary>
		/// The font to draw with.
		/// </summary>
		public virtual Font Font
		{
			get { return this._Font; }
			set { this._Font = value; }
		}

		/// <summary>
		/// Rotation about the text centre, in degrees clockwise.
		/// </summary>
		public virtual double RotationAngle
		{
			get { return this._RotationAngle; }
			set { this._RotationAngle = value; }
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Text toReturn = new Text();
			toReturn.Bounds = Bounds;
			toReturn.TextString = TextString;
			toReturn.Font = Font;
			toReturn.RotationAngle = RotationAngle;
			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;
			toReturn.Element = Element;
			toReturn.SetComponent(GaugeComponent);
			toReturn.Key = Key;
			return toReturn;
		}
	}
}
