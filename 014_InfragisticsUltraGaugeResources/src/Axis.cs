#region Using directives

using System;
using System.ComponentModel;
using System.Drawing.Design;
using System.Xml.Serialization;
using Infragistics.Win.UltraWinGauge;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	// Custom editor to handle value types other than double, such as for a datetime axis.
	//
	[ Editor( "Infragistics.UltraGauge.Resources.Editor.AxisEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof( UITypeEditor ) ) ]
    public abstract class Axis : GaugeCollectionObject
	{
		/// <summary>
		/// Implementations return boxed values that NumericOf must accept. Map and the range
		/// methods rely on this.
		/// </summary>
		protected abstract object GetStartValue();
		protected abstract object GetEndValue();
		protected abstract object GetTickmarkInterval();

		public virtual Array GetTickmarkValues()
		{
			return GetTickmarkValues(1.0, 0, 0);
		}

        /// <summary>
        /// frequency multiplies the tick interval. postInitial and preTerminal trim the start and
        /// end of the range, in axis units: plain numbers, or ticks on a time axis.
        /// </summary>
        public abstract Array GetTickmarkValues(double frequency, double postInitial, double preTerminal);

        /// <summary>
		/// Returns the value of an axis as an index on the axis or NaN if the axis is
		/// not recongnized
		/// </summary>
		public abstract double NumericOf(object value);

		public abstract object InverseNumericOf(double numericValue);

		/// <summary>
		/// Creates an instance of the axis.
		/// </summary>
		protected Axis(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns the range of the axis
		/// </summary>
		public virtual double GetNumericRange()
		{
			// Negative when the end lies before the start.
			return NumericOf(GetEndValue()) - NumericOf(GetStartValue());
		}

		public virtual double GetNumericStartValue()
		{
			return NumericOf(GetStartValue());
		}

		public virtual double GetNumericEndValue()
		{
			return NumericOf(GetEndValue());
		}

		/// <summary>
		/// Resolves the index of the component on the axis and computes the actual value on
		/// in the coordinate system of the gauge
		/// </summary>
		public virtual double Map(Object value, double mapMinimum, double mapMaximum)
		{
			double min = NumericOf(GetStartValue());
			double max = NumericOf(GetEndValue());

			double axisRange = max - min;
			double mapRange = mapMaximum - mapMinimum;
			// Linear interpolation. For example, an axis of 0..10 mapped onto 0..270 puts the
			// value 5 at 135. A zero-length axis divides by zero and gives NaN or Infinity.
			return mapMinimum + mapRange * (NumericOf(value) - min) / axisRange;
		}


		/// <summary>
		/// Resolves the index of the component on the axis and computes the actual value on
		/// in the coordinate system of the gauge
		/// </summary>
		public virtual object MapInverse(double loc, double mapMinimum, double mapMaximum)
		{
			double mapRange = mapMaximum - mapMinimum;
			double min = NumericOf(GetStartValue());
			double axisRange = NumericOf(GetEndValue()) - min;
			// Inverse of Map. A zero map range gives NaN or Infinity before InverseNumericOf is
			// called.
			return InverseNumericOf(min + (loc - mapMinimum) * axisRange / mapRange);
		}


		/// <summary>
		/// Returns whether the object inside the bounds
		/// </summary>
		public virtual bool InsideRange(object value)
		{
			double numericValue = NumericOf(value);
			// Inclusive at both ends. It assumes start <= end, so on a reversed axis every value
			// is outside. A NaN value is always outside.
			return numericValue >= NumericOf(GetStartValue()) && numericValue <= NumericOf(GetEndValue());
		}


		public override string ToString()
		{
			object start = GetStartValue();
			object end = GetEndValue();
			// Shows a value as "start-end", for example "0-10".
			if (start != null && end != null)
				return start.ToString() + "-" + end.ToString();
			else
				return base.ToString();
		}
	}
}
