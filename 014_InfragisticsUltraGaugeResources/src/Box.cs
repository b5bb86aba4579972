using System;
using System.Collections;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Box primitive: a rectangle, optionally with rounded corners.
	/// </summary>
	public class Box : PrimitiveShape
	{
		private Rectangle _Bounds;
		private double _CornerExtent;

		/// <summary>
		/// Box objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Box()
		{
		}

		/// <summary>
		/// Creates a box with the given bounds.
		/// </summary>
		public Box(Rectangle bounds)
		{
			this.Bounds = bounds;
		}

		/// <summary>
		/// The rectangle covered by the box.
		/// </summary>
		public virtual Rectangle Bounds
		{
			get { return this._Bounds; }
			set { this._Bounds = value; }
		}

		/// <summary>
		/// Radius of the circle used to fillet the corners, as a percentage of half the shorter
		/// side: 0 gives square corners, 100 a fully rounded end.
		/// </summary>
		public virtual double CornerExtent
		{
			get { return this._CornerExtent; }
			set { this._CornerExtent = value; }
		}

		/// <summary>
		/// Returns the outline of the box (the caller disposes it), or null when the box has no area.
		/// </summary>
		public virtual GraphicsPath GetGraphicsPath()
		{
			Rectangle r = this.Bounds;
			if (r.Width <= 0 || r.Height <= 0)
				return null;

			GraphicsPath path = new GraphicsPath();
			float radius = (float)(Math.Min(Math.Max(this.CornerExtent, 0), 100) / 100.0 * Math.Min(r.Width, r.Height) / 2.0);
			if (radius < 1)
			{
				path.AddRectangle(r);
				return path;
			}
			float d = radius * 2;
			path.AddArc(r.Left, r.Top, d, d, 180, 90);
			path.AddArc(r.Right - d, r.Top, d, d, 270, 90);
			path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90);
			path.AddArc(r.Left, r.Bottom - d, d, d, 90, 90);
			path.CloseFigure();
			return path;
		}

		/// <summary>
		/// Cuts the box into consecutive boxes along the given direction, each spanning the given
		/// fraction of the box (the last one takes what is left). A span of 1 or more gives the
		/// box itself; a span that is not a positive number, or a box whose edge came from a
		/// value off the scale (NaN, which becomes Int32.MinValue), gives null.
		/// </summary>
		/// <param name="span">Fraction of the box length per segment, e.g. 0.2 for five segments.</param>
		/// <param name="direction">The end the segments start from: Right starts at the left edge, Upward at the bottom.</param>
		public virtual Box[] Segment(double span, Direction direction)
		{
			if (double.IsNaN(span) || span <= 0)
				return null;
			if (Bounds.Left == int.MinValue || Bounds.Top == int.MinValue || Bounds.Right == int.MinValue || Bounds.Bottom == int.MinValue)
				return null;
			if (span >= 1)
				return new Box[] { this };

			bool horizontal = direction == Direction.Left || direction == Direction.Right;
			int length = horizontal ? Bounds.Width : Bounds.Height;
			ArrayList segments = new ArrayList();
			for (int i = 0; i * span < 1; i++)
			{
				int from = (int)Math.Round(length * i * span);
				int to = (int)Math.Round(length * Math.Min(1, (i + 1) * span));
				if (to == from)
					continue;
				Rectangle r;
				switch (direction)
				{
					case Direction.Right:
						r = new Rectangle(Bounds.Left + from, Bounds.Top, to - from, Bounds.Height);
						break;
					case Direction.Left:
						r = new Rectangle(Bounds.Right - to, Bounds.Top, to - from, Bounds.Height);
						break;
					case Direction.Downward:
						r = new Rectangle(Bounds.Left, Bounds.Top + from, Bounds.Width, to - from);
						break;
					default:
						r = new Rectangle(Bounds.Left, Bounds.Bottom - to, Bounds.Width, to - from);
						break;
				}
				// The segments share the box's brush and stroke.
				Box box = new Box(r);
				box.BrushElement = this.BrushElement;
				box.StrokeElement = this.StrokeElement;
				box.CornerExtent = this.CornerExtent;
				box.Element = this.Element;
				segments.Add(box);
			}
			return (Box[])segments.ToArray(typeof(Box));
		}

		/// <summary>
		/// True when the point lies inside the box.
		/// </summary>
		public override bool HitTest(Point point)
		{
			using (GraphicsPath path = this.GetGraphicsPath())
				return path != null && path.IsVisible(point);
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Box toReturn = new Box(Bounds);
			toReturn.CornerExtent = CornerExtent;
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
