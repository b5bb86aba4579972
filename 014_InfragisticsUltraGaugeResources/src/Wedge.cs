using System;
using System.Collections;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Wedge primitive: the part of the ellipse in Bounds between StartAngle and EndAngle and
	/// between the InnerExtent and OuterExtent (percentages of the ellipse radius; a negative
	/// InnerExtent reaches past the centre to the opposite side).
	/// </summary>
	public class Wedge : PrimitiveShape
	{
		private Rectangle _Bounds;
		private double _StartAngle;
		private double _EndAngle;
		private double _InnerExtent;
		private double _OuterExtent = 100;
		private double _CornerExtent;
		private double _Expansion;
		private double _CornerSplineTension = .5;

		/// <summary>
		/// Wedge objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Wedge()
		{
		}

		/// <summary>
		/// The rectangle of the ellipse the wedge is cut from.
		/// </summary>
		public virtual Rectangle Bounds
		{
			get { return this._Bounds; }
			set { this._Bounds = value; }
		}

		/// <summary>
		/// Angle where the wedge starts, in degrees clockwise from the horizontal axis.
		/// </summary>
		public virtual double StartAngle
		{
			get { return this._StartAngle; }
			set { this._StartAngle = value; }
		}

		/// <summary>
		/// Angle where the wedge ends, in degrees clockwise from the horizontal axis.
		/// </summary>
		public virtual double EndAngle
		{
			get { return this._EndAngle; }
			set { this._EndAngle = value; }
		}

		/// <summary>
		/// Inner edge, as a percentage of the ellipse radius.
		/// </summary>
		public virtual double InnerExtent
		{
			get { return this._InnerExtent; }
			set { this._InnerExtent = value; }
		}

		/// <summary>
		/// Outer edge, as a percentage of the ellipse radius.
		/// </summary>
		public virtual double OuterExtent
		{
			get { return this._OuterExtent; }
			set { this._OuterExtent = value; }
		}

		/// <summary>
		/// Rounding of the four corners, as a percentage of half the wedge thickness (0: sharp corners).
		/// </summary>
		public virtual double CornerExtent
		{
			get { return this._CornerExtent; }
			set { this._CornerExtent = value; }
		}

		/// <summary>
		/// How far, in percent, a rounded corner bulges out beyond the plain rounding.
		/// </summary>
		public virtual double Expansion
		{
			get { return this._Expansion; }
			set { this._Expansion = value; }
		}

		/// <summary>
		/// Tension of the corner splines: 0 cuts the corner straight, 0.5 rounds it, 1 pulls it toward a point.
		/// </summary>
		public virtual double CornerSplineTension
		{
			get { return this._CornerSplineTension; }
			set { this._CornerSplineTension = value; }
		}

		/// <summary>
		/// The point at the given angle (degrees) and extent (percent of the radius).
		/// </summary>
		private PointF PointAt(double angle, double extent)
		{
			return Geometry.EllipsePointAlternate(Geometry.DegreeToRadian(angle), Geometry.Eccentricity(this.Bounds),
				Geometry.CenterOf((RectangleF)this.Bounds), this.Bounds.Height / 2.0, extent);
		}

		/// <summary>
		/// Points along the edge at the given extent from one angle to another, one per degree.
		/// </summary>
		private PointF[] ArcPoints(double fromAngle, double toAngle, double extent)
		{
			int steps = Math.Max(1, (int)Math.Ceiling(Math.Abs(toAngle - fromAngle)));
			PointF[] points = new PointF[steps + 1];
			for (int i = 0; i <= steps; i++)
				points[i] = this.PointAt(fromAngle + (toAngle - fromAngle) * i / steps, extent);
			return points;
		}

		/// <summary>
		/// Adds a rounded corner from a to b about the corner point c.
		/// </summary>
		private void AddCorner(GraphicsPath path, PointF a, PointF c, PointF b)
		{
			PointF mid = Geometry.Average(a, b);
			float k = (float)(2 * this.CornerSplineTension * (1 + this.Expansion / 100.0));
			PointF control = new PointF(mid.X + (c.X - mid.X) * k, mid.Y + (c.Y - mid.Y) * k);
			path.AddBezier(a,
				new PointF(a.X + (control.X - a.X) * 2 / 3, a.Y + (control.Y - a.Y) * 2 / 3),
				new PointF(b.X + (control.X - b.X) * 2 / 3, b.Y + (control.Y - b.Y) * 2 / 3),
				b);
		}

		/// <summary>
		/// Returns the outline of the wedge; the caller disposes it.
		/// </summary>
		public virtual GraphicsPath GetGraphicsPath()
		{
			GraphicsPath path = new GraphicsPath();
			double start = this.StartAngle, end = this.EndAngle, outer = this.OuterExtent, inner = this.InnerExtent;
			if (double.IsNaN(start) || double.IsNaN(end) || double.IsInfinity(start) || double.IsInfinity(end))
				return path;

			double corner = Math.Min(Math.Max(this.CornerExtent, 0), 100) / 100.0;
			if (corner <= 0)
			{
				path.AddLines(this.ArcPoints(start, end, outer));
				path.AddLines(this.ArcPoints(end, start, inner));
				path.CloseFigure();
				return path;
			}

			// The corners are cut the same distance along both edges that meet there: a part of
			// half the thickness, which is an angle on each arc and an extent on the straight sides.
			double halfHeight = this.Bounds.Height / 2.0;
			double cut = corner * Math.Abs(outer - inner) / 2.0;
			double cutPixels = cut / 100.0 * halfHeight;
			double maxAngle = Math.Abs(end - start) / 2.0;
			double sign = Math.Sign(end - start);
			double radialSign = Math.Sign(outer - inner);
			double outerAngle = Math.Min(maxAngle, Geometry.RadianToDegree(cutPixels / Math.Max(1, Math.Abs(outer) / 100.0 * halfHeight))) * sign;
			double innerAngle = Math.Min(maxAngle, Geometry.RadianToDegree(cutPixels / Math.Max(1, Math.Abs(inner) / 100.0 * halfHeight))) * sign;

			path.AddLines(this.ArcPoints(start + outerAngle, end - outerAngle, outer));
			this.AddCorner(path, this.PointAt(end - outerAngle, outer), this.PointAt(end, outer), this.PointAt(end, outer - cut * radialSign));
			this.AddCorner(path, this.PointAt(end, inner + cut * radialSign), this.PointAt(end, inner), this.PointAt(end - innerAngle, inner));
			path.AddLines(this.ArcPoints(end - innerAngle, start + innerAngle, inner));
			this.AddCorner(path, this.PointAt(start + innerAngle, inner), this.PointAt(start, inner), this.PointAt(start, inner + cut * radialSign));
			this.AddCorner(path, this.PointAt(start, outer - cut * radialSign), this.PointAt(start, outer), this.PointAt(start + outerAngle, outer));
			path.CloseFigure();
			return path;
		}

		/// <summary>
		/// Cuts the wedge into consecutive wedges from StartAngle on, each spanning the given
		/// fraction of the sweep (the last one takes what is left). A span of 1 or more gives the
		/// wedge itself; a span that is not a positive number gives no wedges.
		/// </summary>
		/// <param name="span">Fraction of the sweep per segment, e.g. 0.2 for five segments.</param>
		public virtual Wedge[] Segment(double span)
		{
			if (double.IsNaN(span) || span <= 0)
				return new Wedge[0];
			if (span >= 1)
				return new Wedge[] { this };

			double sweep = this.EndAngle - this.StartAngle;
			ArrayList segments = new ArrayList();
			for (int i = 0; i * span < 1; i++)
			{
				// The segments share the wedge's brush and stroke.
				Wedge wedge = new Wedge();
				wedge.Bounds = this.Bounds;
				wedge.StartAngle = this.StartAngle + sweep * i * span;
				wedge.EndAngle = this.StartAngle + sweep * Math.Min(1, (i + 1) * span);
				wedge.InnerExtent = this.InnerExtent;
				wedge.OuterExtent = this.OuterExtent;
				wedge.CornerExtent = this.CornerExtent;
				wedge.Expansion = this.Expansion;
				wedge.CornerSplineTension = this.CornerSplineTension;
				wedge.BrushElement = this.BrushElement;
				wedge.StrokeElement = this.StrokeElement;
				wedge.Element = this.Element;
				segments.Add(wedge);
			}
			return (Wedge[])segments.ToArray(typeof(Wedge));
		}

		/// <summary>
		/// True when the point lies inside the wedge.
		/// </summary>
		public override bool HitTest(Point point)
		{
			using (GraphicsPath path = this.GetGraphicsPath())
				return path.IsVisible(point);
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Wedge toReturn = new Wedge();
			toReturn.Bounds = Bounds;
			toReturn.StartAngle = StartAngle;
			toReturn.EndAngle = EndAngle;
			toReturn.InnerExtent = InnerExtent;
			toReturn.OuterExtent = OuterExtent;
			toReturn.CornerExtent = CornerExtent;
			toReturn.Expansion = Expansion;
			toReturn.CornerSplineTension = CornerSplineTension;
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
