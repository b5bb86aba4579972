#region Using directives

using System;
using System.Drawing.Drawing2D;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	internal class MathUtil
	{
		private MathUtil()
		{
		}

		/// <summary>
		/// Returns the minimum of val1 and val2.
		/// </summary>
		public static DateTime Min(DateTime val1, DateTime val2)
		{
			return val1 < val2 ? val1 : val2;
		}

		/// <summary>
		/// Returns the maximum of val1 and val2.
		/// </summary>
		public static DateTime Max(DateTime val1, DateTime val2)
		{
			return val1 > val2 ? val1 : val2;
		}

		public static int Trim( int value, int minValue, int maxValue )
		{
			// If minValue is greater than maxValue, maxValue wins.
			return Math.Min( Math.Max( value, minValue ), maxValue );
		}
		
		public static double AsFraction(double value, double minValue, double maxValue)
		{
			// (value - minValue) / (maxValue - minValue). For example, (5, 0, 10) gives 0.5.
			// Equal bounds divide by zero.
			return (value - minValue) / (maxValue - minValue);
		}

		public static double Round(double value, double precision)
		{
			if (value == 0.0)
				return 0.0;

			// Rounds to the nearest multiple: (7.3, 0.5) gives 7.5. Math.Round uses banker's
			// rounding at halves.
			return precision * Math.Round(value / precision);
		}

		public static double GetDouble(object value)
		{
			if (value is IConvertible)
			{
				try
				{
					return Convert.ToDouble( value );
				}
				// the invalid cast may occur if the object is convertible but
				// because of the intricacies of the IConvertible implementation
				// a cast may still be invalid
				catch (InvalidCastException) {}
				catch ( FormatException ) { }
			}

			// if this is null really consider this to be the NaN case
			if (null == value)
				return double.NaN;
                
            double ret = double.NaN;
            // On a failed parse TryParse sets ret to 0, not NaN, so unparseable text returns 0.
            double.TryParse(value.ToString(), System.Globalization.NumberStyles.Any, null, out ret);
            return ret;
        }

		public static bool Between(double value, double lowerBound, double upperBound)
		{
			// Strict on both sides, and it works with the bounds given in either order.
			return 
				value > lowerBound && value < upperBound || value < lowerBound && value > upperBound;
		}

		public static bool BetweenOrEqualTo(double value, double lowerBound, double upperBound)
		{
			return Between(value, lowerBound, upperBound) || value == lowerBound || value == upperBound;
		}
	}
}
