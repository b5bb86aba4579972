using System;
using System.Drawing;

namespace Infragistics.UltraGauge.Resources.Render
{
	/// <summary>
	/// Base of the renderers: one Draw per kind of primitive, Apply for a GraphicsContext, and the
	/// checks that keep degenerate geometry away from the drawing surface.
	/// </summary>
	internal abstract class RendererBase
	{
		/// <summary>
		/// Coordinates beyond this are not drawn: they come from NaN or overflowed values (a NaN
		/// cast to int gives Int32.MinValue).
		/// </summary>
		private const double Limit = 1 << 22;

		protected abstract void Draw(Box box);
		protected abstract void Draw(Ellipse ellipse);
		protected abstract void Draw(Wedge wedge);
		protected abstract void Draw(Line line);
		protected abstract void Draw(Polygon polygon);
		protected abstract void Draw(Text text);
		protected abstract void Draw(Arc arc);
		protected abstract void Draw(Path path);
		protected abstract void Apply(GraphicsContext graphicsContext);

		private static bool Validate(double value)
		{
			return !double.IsNaN(value) && Math.Abs(value) < Limit;
		}

		/// <summary>
		/// True for a rectangle with a positive size inside the drawable range.
		/// </summary>
		protected static bool Validate(Rectangle rectangle)
		{
			return rectangle.Width > 0 && rectangle.Height > 0
				&& Validate(rectangle.Left) && Validate(rectangle.Top)
				&& Validate((double)rectangle.Left + rectangle.Width) && Validate((double)rectangle.Top + rectangle.Height);
		}

		/// <summary>
		/// True for a point inside the drawable range.
		/// </summary>
		protected static bool Validate(Point point)
		{
			return Validate(point.X) && Validate(point.Y);
		}

		/// <summary>
		/// True for at least one point, all of them inside the drawable range.
		/// </summary>
		protected static bool Validate(PointF[] points)
		{
			if (points == null || points.Length == 0)
				return false;
			foreach (PointF point in points)
				if (!Validate(point.X) || !Validate(point.Y))
					return false;
			return true;
		}
	}
}
