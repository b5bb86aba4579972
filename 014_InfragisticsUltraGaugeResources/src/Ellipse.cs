using System.Drawing;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Ellipse primitive, filling its bounding rectangle.
	/// </summary>
	public class Ellipse : PrimitiveShape
	{
		private Rectangle _Bounds;

		/// <summary>
		/// Ellipse objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Ellipse()
		{
		}

		/// <summary>
		/// The rectangle the ellipse is inscribed in.
		/// </summary>
		public virtual Rectangle Bounds
		{
			get { return this._Bounds; }
			set { this._Bounds = value; }
		}

		/// <summary>
		/// True when the point lies inside the ellipse.
		/// </summary>
		public override bool HitTest(Point point)
		{
			using (GraphicsPath path = new GraphicsPath())
			{
				path.AddEllipse(this.Bounds);
				return path.IsVisible(point);
			}
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Ellipse toReturn = new Ellipse();
			toReturn.Bounds = Bounds;
			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;
			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();
			toReturn.Element = Element;
			toReturn.SetComponent(GaugeComponent);
			toReturn.Key = Key;
			return toReturn;
		}
	}
}
