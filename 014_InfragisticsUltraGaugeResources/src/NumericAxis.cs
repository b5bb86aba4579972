/*
 * Axis over plain doubles: StartValue, EndValue and TickmarkInterval, defaulting to 0, 10 and 1,
 * are returned through the base class's GetStartValue, GetEndValue and GetTickmarkInterval, so
 * Map, MapInverse and the range helpers work from them. NumericOf converts any input with
 * MathUtil.GetDouble and InverseNumericOf returns the double itself. Tickmarks are generated from
 * start to end in decimal arithmetic, and Clone copies the three values plus the gauge component.
 */
#region Using directives

using System;
using System.ComponentModel;
using System.Collections;
using System.Drawing.Design;
using System.Xml.Serialization;
using Infragistics.Win.UltraWinGauge;
#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
    public class NumericAxis : Axis
    {
		private double _StartValue;
		private double _EndValue = 10d;
		private double _TickmarkInterval = 1d;

		public NumericAxis() : this( null )
		{
		}

		public NumericAxis( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
		}

		[
            LocalizedDescription("SR_NumericAxis_StartValue"),
            DefaultValue(0d)
        ]
		public virtual double StartValue
		{
			get
			{
				return _StartValue;
			}
			set
			{
				this._StartValue = value;
			}
		}

        [
            LocalizedDescription("SR_NumericAxis_EndValue"),
            DefaultValue(10d)
        ]
        public virtual double EndValue
		{
			get
			{
				return _EndValue;
			}
			set
			{
				this._EndValue = value;
			}
		}

		[
			DefaultValue(1d),
            LocalizedDescription("SR_NumericAxis_TickmarkInterval")
        ]
		public virtual double TickmarkInterval
		{
			get
			{
				return _TickmarkInterval;
			}
			set
			{
				this._TickmarkInterval = value;
			}
		}

		public virtual double[] GetNumericTickmarks(double frequency, double postInitial, double preTerminal)
		{
       
			// Returns null when the interval is zero or its sign points away from EndValue. Equal
			// start and end values with a nonzero interval pass this test and yield a single mark.
			if (StartValue > EndValue && TickmarkInterval >= 0 || EndValue > StartValue && TickmarkInterval <= 0 || TickmarkInterval == 0)
                return null;
            
            ArrayList tickmarkValues = new ArrayList();

			// Decimal keeps repeated steps exact, so 0.1 steps give 0.3 instead of the
			// 0.30000000000000004 that double addition produces. The casts throw OverflowException
			// for NaN, infinities or doubles outside decimal's range.
			decimal startValue = (decimal)this.StartValue;
			decimal endValue = (decimal)this.EndValue;
			decimal increment = (decimal)this.TickmarkInterval;
			decimal frequencyIncrement = (decimal)frequency;
			decimal decimalPostInitial = (decimal)postInitial;
			decimal dPreTerminal = (decimal)preTerminal;
				
			// postInitial moves the first mark, preTerminal pulls in the last allowed mark, and
			// frequency multiplies the step. For example, start 0, end 10, interval 1, frequency
			// 2, postInitial 1, preTerminal 0 gives 1, 3, 5, 7, 9.
			decimal computedMark = startValue + decimalPostInitial;

			// A reversed axis with a negative interval counts downward.
			while (increment > 0 ? computedMark <= endValue - dPreTerminal : computedMark >= endValue - dPreTerminal)
			{
                tickmarkValues.Add((double)computedMark);
				// Frequency must be positive: zero keeps computedMark fixed, and a negative value
				// moves it away from the limit.
				computedMark += increment * frequencyIncrement;
			}
			return (double[])tickmarkValues.ToArray(typeof(double));
		}

        public override Array GetTickmarkValues(double frequency, double postInitial, double preTerminal)
		{
			return this.GetNumericTickmarks(frequency, postInitial, preTerminal);
		}

        protected override object GetStartValue()
		{
			return this.StartValue;
		}

        protected override object GetEndValue()
		{
			return this.EndValue;
		}

        protected override object GetTickmarkInterval()
		{
			return this.TickmarkInterval;
		}

        /// <summary>
        /// Numbers and parseable text become doubles; null or text that cannot be parsed becomes
        /// NaN, which then carries through Map and InsideRange.
        /// </summary>
        public override double NumericOf(object value)
		{
			return MathUtil.GetDouble(value);
		}

        public override object InverseNumericOf(double numericValue)
		{
			return numericValue;
		}

		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}

		/// <summary>
		/// The new axis starts without a component, so SetComponent hands it the same
		/// GaugeComponent reference as the source.
		/// </summary>
		public virtual NumericAxis Clone()
		{
			NumericAxis newClone = new NumericAxis();

			newClone.StartValue = this.StartValue;
			newClone.EndValue = this.EndValue;
			newClone.TickmarkInterval = this.TickmarkInterval;

			newClone.SetComponent( this.GaugeComponent );

			return newClone;
		}
    }
}
