/*
 * Static helpers for gauge layout in System.Drawing coordinates: turning percentage rectangles
 * into pixel rectangles, polar offsets into points, points on ellipses, angle conversion and
 * normalization, slopes, distances and interpolation along a line. Each integer overload casts its
 * Point or Rectangle arguments to the float form, calls the float version and rounds the result
 * with Point.Round or Rectangle.Round, so both forms share one computation. The trigonometric
 * helpers take angles in radians, as Math.Cos and Math.Sin do, while SimplifyAngle works in
 * degrees. The class keeps no state.
 */
#region Using directives

using System;
using System.Drawing;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	public class Geometry
	{
		/// <summary>
		/// Multiplying degrees by this gives radians, so 180 degrees becomes Math.PI;
		/// RadianAsDegree is its reciprocal.
		/// </summary>
		public const double DegreeAsRadian = Math.PI / 180.0;
		public const double RadianAsDegree = 180.0 / Math.PI;

		/// <summary>
		/// The private constructor means the class is only used through its static members.
		/// </summary>
		private Geometry()
		{
		}

		public static Rectangle ResolvePixelBounds(Rectangle sourceBounds, Rectangle percentBounds)
		{
			return Rectangle.Round( Geometry.ResolvePixelBounds( (RectangleF)sourceBounds,  percentBounds) );
		}

		/// <summary>
		/// percentBounds holds percentages of sourceBounds: X and Y offset from its origin, Width
		/// and Height scale its size. For example, source (100, 50, 200, 100) with percent (10, 20,
		/// 50, 50) gives (120, 70, 100, 50).
		/// </summary>
		public static RectangleF ResolvePixelBounds(RectangleF sourceBounds, RectangleF percentBounds)
		{
			return new RectangleF( 
				sourceBounds.X + sourceBounds.Width * ( percentBounds.X * 0.01f ),
				sourceBounds.Y + sourceBounds.Height * ( percentBounds.Y * 0.01f ),
				sourceBounds.Width * ( percentBounds.Width * 0.01f ),
				sourceBounds.Height * ( percentBounds.Height * 0.01f ) );
		}

		/// <summary>
		/// Theta is in radians from the positive X axis; since GDI+ Y grows downward, a positive
		/// angle turns clockwise on screen. For example, center (10, 10), radius 5, theta 0 gives
		/// (15, 10).
		/// </summary>
		public static PointF AngularToCartesian(PointF center, double radius, double theta)
		{
			float x = (float)( center.X + radius * Math.Cos( theta ) );
			float y = (float)( center.Y + radius * Math.Sin( theta ) );

			return new PointF(x, y);
		}

		/// <summary>
		/// Same as Geometry.AngularToCartesian except that it returns an integer based Point.
		/// </summary>
		public static Point AngularToCartesian(Point center, double radius, double theta)
		{
			return Point.Round( Geometry.AngularToCartesian((PointF)center, radius, theta) );
		}

		public static double DegreeToRadian(double degree)
		{
			return degree * DegreeAsRadian;
		}

		public static double RadianToDegree(double theta)
		{
			return theta * RadianAsDegree;
		}

		public static PointF Average(PointF p1, PointF p2)
		{
			return new PointF((p1.X + p2.X) / 2.0F, (p1.Y + p2.Y) / 2.0F);
		}

		/// <summary>
		/// Same as Geometry.Average except that this returns an integer based Point
		/// </summary>
		public static Point Average(Point p1, Point p2)
		{
			return Point.Round( Geometry.Average((PointF)p1, (PointF)p2) );
		}

		public static Rectangle PercentOfBounds(Rectangle bounds, double extent)
		{
			return Rectangle.Round( PercentOfBounds((RectangleF)bounds, extent) );
		}

		/// <summary>
		/// Scales the rectangle about its own center by extent percent. For example, bounds (0, 0,
		/// 100, 50) with extent 50 has center (50, 25) and gives (25, 12.5, 50, 25); extents above
		/// 100 give a larger rectangle.
		/// </summary>
		public static RectangleF PercentOfBounds(RectangleF bounds, double extent)
		{
            float x = bounds.X + bounds.Width / 2;
            float y = bounds.Y + bounds.Height / 2;

            float scalar = (float)extent / 100;
			float width = bounds.Width * scalar;
			float height = bounds.Height * scalar;

            float ex = x - width / 2;
            float wy = y - height / 2;

            return new RectangleF(ex, wy, width, height);
        }

		public static PointF CenterOf(RectangleF bounds)
		{
			return new PointF(bounds.X + bounds.Width / 2.0f, bounds.Y + bounds.Height / 2.0f);
		}

		/// <summary>
		/// Same as Geometry.CenterOf except that it returns an integer based Point.
		/// </summary>
		public static Point CenterOf(Rectangle bounds)
		{
			return Point.Round( Geometry.CenterOf((RectangleF)bounds) );
		}

		/// <summary>
		/// Uses the parametric ellipse form, so theta matches the point's real direction from the
		/// center only on the axes or for a circle. For example, bounds (0, 0, 100, 50) with theta
		/// 0 gives (100, 25).
		/// </summary>
		public static PointF PointOnEllipse(double theta, RectangleF ellipseBounds)
		{
			PointF center = Geometry.CenterOf(ellipseBounds);

			return new PointF(
				center.X + ellipseBounds.Width / 2.0f * (float)Math.Cos(theta),
				center.Y + ellipseBounds.Height / 2.0f * (float)Math.Sin(theta)
				);
		}

		/// <summary>
		/// Same as Geometry.PointOnEllipse except that it returns an integer based point.
		/// </summary>
		public static Point PointOnEllipse(double theta, Rectangle ellipseBounds)
		{
			return Point.Round( Geometry.PointOnEllipse(theta, (RectangleF)ellipseBounds) );
		}

		/// <summary>
		/// The division is in float, so a vertical pair gives infinity, and two equal points give
		/// NaN, rather than throwing.
		/// </summary>
		public static double Slope(PointF p1, PointF p2)
		{
			float deltaX = p2.X - p1.X;
			float deltaY = p2.Y - p1.Y;

			return deltaY / deltaX;
		}

		/// <summary>
		/// Same as Geometry.Slope except that it takes Point rather than PointF as parameters.
		/// </summary>
		public static double Slope(Point p1, Point p2)
		{
			return Geometry.Slope((PointF)p1, (PointF)p2);
		}

		/// <summary>
		/// Math.Atan of the offset ratio gives a result between -π/2 and π/2, so opposite quadrants
		/// give the same angle; invertPerpendicular swaps the ratio to dx/dy, measuring from the Y
		/// axis.
		/// </summary>
		public static double AngularToCartesianReverse(PointF point, PointF center, double radius, bool invertPerpendicular)
		{
			return invertPerpendicular ? 
				Math.Atan( ( point.X - center.X ) / ( point.Y - center.Y ) ) 
				:
				Math.Atan( ( point.Y - center.Y ) / ( point.X - center.X ) );
		}

		/// <summary>
		/// Same as Geometry.AngularToCartesianReverse except that it takes Point as parameters rather than PointF.
		/// <seealso cref="Geometry.AngularToCartesianReverse"/>
		/// </summary>
		public static double AngularToCartesianReverse(Point point, Point center, double radius, bool invertPerpendicular)
		{
			return Geometry.AngularToCartesianReverse((PointF)point, (PointF)center, radius, invertPerpendicular);
		}

		public static double AngleFromSlope(double slope)
		{
			return Math.Atan( slope );
		}

		/// <summary>
		/// Same as Geometry.EllipsePointAlternate except that this function takes Point parameters and returns an integer based point.
		/// <seealso cref="Geometry.EllipsePointAlternate"/>
		/// </summary>
		public static Point EllipsePointAlternate(double theta, double eccentricity, Point center, double halfHeight, double extent)
		{
			return Point.Round( Geometry.EllipsePointAlternate(theta, eccentricity, (PointF)center, halfHeight, extent) );
		}

		/// <summary>
		/// Polar form of an ellipse about its center, r = halfHeight / sqrt(1 - e·cos²θ), where e
		/// is the value Eccentricity returns; extent then scales r by percent. With e = 1 - b²/a²,
		/// theta 0 gives r = a, the half width, and theta π/2 gives r = halfHeight.
		/// </summary>
		public static PointF EllipsePointAlternate(double theta, double eccentricity, PointF center, double halfHeight, double extent)
		{
			double cosine = Math.Cos( theta );
			double sine = Math.Sin( theta );

			double radius = Math.Sqrt(halfHeight * halfHeight / (1 - eccentricity * Math.Pow(cosine,2)));
			radius *= extent / 100.0; 

			return new PointF((float)(radius * cosine + center.X), (float)(radius * sine + center.Y));
		}

		/// <summary>
		/// Brings the angle into 0 to 360 degrees inclusive: 725 becomes 5, -30 becomes 330 and 360
		/// stays 360. NaN and infinities are returned first, because subtracting 360 from infinity
		/// leaves infinity and the loop would not end.
		/// </summary>
		public static double SimplifyAngle(double angle)
		{
			// Guard against overflow
			//
			if (double.IsNaN(angle) || double.IsInfinity(angle))
				return angle;

			while (angle > 360) angle -= 360;
			while (angle < 0) angle += 360;

			return angle;
		}

		/// <summary>
		/// Same as Geometry.Eccentricity except that this function takes Rectangle parameter rather than RectangleF.
		/// <seealso cref="Geometry.Eccentricity"/>
		/// </summary>
		public static double Eccentricity(Rectangle bounds)
		{
			return Geometry.Eccentricity((RectangleF)bounds);
		}

		/// <summary>
		/// Computes 1 - (h/2)² / (w/2)²: a 100 by 50 rectangle gives 0.75, a circle gives 0, and a
		/// rectangle taller than it is wide gives a negative value.
		/// </summary>
		public static double Eccentricity(RectangleF bounds)
		{
			return 1 - Math.Pow( bounds.Height / 2, 2 ) / Math.Pow( bounds.Width / 2, 2 );
		}

		public static SizeF Inflate(SizeF size, float multiple)
		{
			return new SizeF(size.Width * multiple, size.Height * multiple);
		}

		/// <summary>
		/// Linear interpolation with extent as a percentage: 0 gives start, 50 the midpoint, 100
		/// end, and values outside that range extrapolate past either point.
		/// </summary>
		public static PointF PointOnLine(PointF start, PointF end, double extent)
		{
			double deltaX, deltaY, newX, newY;
			deltaX = end.X - start.X;
			deltaY = end.Y - start.Y;
			newX = start.X + deltaX * (extent / 100);
			newY = start.Y + deltaY * (extent / 100);
			return new PointF((float)newX, (float)newY);
		}

		public static double Distance(PointF p1, PointF p2)
		{
			return Math.Sqrt( Math.Pow( p2.X - p1.X, 2 ) + Math.Pow( p2.Y - p1.Y, 2 ) );
		}
	}
}
