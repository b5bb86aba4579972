using System.Drawing;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Polygon primitive, the closed outline through its points.
	/// </summary>
	public class Polygon : PrimitiveShape
	{
		private PointF[] _Points;

		/// <summary>
		/// Polygon objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Polygon()
		{
		}

		/// <summary>
		/// Creates a polygon through the given points.
		/// </summary>
		public Polygon(PointF[] points)
		{
			this.Points = points;
		}

		/// <summary>
		/// The corners of the polygon, in outline order.
		/// </summary>
		public virtual PointF[] Points
		{
			get { return this._Points; }
			set { this._Points = value; }
		}

		/// <summary>
		/// True when the point lies inside the polygon.
		/// </summary>
		public override bool HitTest(Point point)
		{
			if (this.Points == null || this.Points.Length < 3)
				return false;
			using (GraphicsPath path = new GraphicsPath())
			{
				path.AddPolygon(this.Points);
				return path.IsVisible(point);
			}
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Polygon toReturn = new Polygon(Points == null ? null : (PointF[])Points.Clone());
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
