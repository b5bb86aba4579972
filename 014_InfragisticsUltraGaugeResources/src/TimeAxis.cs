/*
 * Axis over DateTime values with a TimeSpan interval. NumericOf turns dates and spans into tick
 * counts, so the base class's Map interpolates on ticks, and InverseNumericOf builds a DateTime
 * back from a tick count. Tickmarks are stepped from start to end with offsets given in ticks, and
 * Clone copies the three values plus the gauge component. A new axis has DateTime.MinValue at both
 * ends and a zero interval, so it produces no tickmarks.
 */
#region Using directives

using System;
using System.Collections;
using System.Drawing.Design;
using System.Xml.Serialization;
using Infragistics.Win.UltraWinGauge;
#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
    public class TimeAxis : Axis
    {
		private DateTime _StartValue;
		private DateTime _EndValue;
		private TimeSpan _TickmarkInterval;

		public TimeAxis() : this( null )
		{
		}

		public TimeAxis( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{
		}

		[
            LocalizedDescription("SR_TimeAxis_StartValue")
        ]
		public virtual DateTime StartValue
		{
			get
			{
				return this._StartValue;
			}
			set
			{
				this._StartValue = value;
			}
		}

        [
            LocalizedDescription("SR_TimeAxis_EndValue")
        ]
		public virtual DateTime EndValue
		{
			get
			{
				return this._EndValue;
			}
			set
			{
				this._EndValue = value;
			}
		}

		[
            LocalizedDescription("SR_TimeAxis_TickmarkInterval")
        ]
		public virtual TimeSpan TickmarkInterval
		{
			get
			{
				return this._TickmarkInterval;
			}
			set
			{
				this._TickmarkInterval = value;
			}
		}
        
		public virtual DateTime[] GetDateTimeTickmarks(double frequency, double postInitial, double preTerminal)
			{
			// Returns null for a zero interval or one whose sign points away from EndValue.
			if (this.StartValue > this.EndValue && this.TickmarkInterval.Ticks >= 0 || 
				this.EndValue > this.StartValue && this.TickmarkInterval.Ticks <= 0 || this.TickmarkInterval.Ticks == 0)
				return null;

			// Bail out when the interval is tiny compared to the range, since
			// calculating several thousand tickmarks hurts performance,
			// especially at design-time.
			//
			{
				// Caps the work at about 10,000 marks: a one-second interval over one day gives
				// 1/86400, under 0.0001, and returns null, while one hour gives 1/24 and
				// continues. On a reversed axis both tick counts are negative, so the ratio stays
				// positive.
				double scaled = (double)this.TickmarkInterval.Ticks / (double)(this.EndValue - this.StartValue).Ticks;
				if (scaled < 0.0001)
					return null;
			}
            
            // postInitial and preTerminal are tick counts cast to long. For example, a four-hour
            // range with a one-hour interval, frequency 2 and zero offsets gives marks at 0, 2 and
            // 4 hours.
            ArrayList tickarks = new ArrayList();

			// The step is interval ticks times frequency, truncated to long. A frequency that
			// makes the step zero or opposite in sign to the interval would not end the loop.
			for (DateTime datetime = this.StartValue + new TimeSpan((long)postInitial); this.TickmarkInterval.Ticks > 0 ? datetime <= this.EndValue - new TimeSpan((long)preTerminal) : datetime >= this.EndValue - new TimeSpan((long)preTerminal);
				datetime += new TimeSpan((long)(this.TickmarkInterval.Ticks * frequency)))
			{
				tickarks.Add(datetime);
			}
			return (DateTime[])tickarks.ToArray(typeof(DateTime));
		}

        public override Array GetTickmarkValues(double frequency, double postInitial, double preTerminal)
        {
			return this.GetDateTimeTickmarks(frequency, postInitial, preTerminal);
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
        /// DateTime and TimeSpan give their ticks, null gives NaN, and anything else is turned into
        /// text and parsed as a date in the current culture, with a FormatException giving NaN.
        /// </summary>
        public override double NumericOf(object value)
        {
			if (value is DateTime)
				return ((DateTime)value).Ticks;
			else if (value is TimeSpan)
				return ((TimeSpan)value).Ticks;
			else if (value == null)
				return double.NaN;
			// Parse the value to try to convert it to DateTime so we can parse the
			// string according to the culture.
			//
			else
			{
				double dbv;

				try
				{
					DateTime v = DateTime.Parse( value.ToString( ) );
					dbv = v.Ticks;
				}
				catch ( System.FormatException )
				{
					dbv = double.NaN;
				}

				return dbv;
			}
        }

        /// <summary>
        /// The double is truncated to a long tick count; the result has DateTimeKind.Unspecified,
        /// and a count outside DateTime's range makes the constructor throw.
        /// </summary>
        public override object InverseNumericOf(double numericValue)
        {
			return new DateTime((long)numericValue);
        }

		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}

		/// <summary>
		/// The new axis starts without a component, so SetComponent hands it the same
		/// GaugeComponent reference as the source.
		/// </summary>
		public virtual TimeAxis Clone()
		{
			TimeAxis newClone = new TimeAxis();

			newClone.StartValue = this.StartValue;
			newClone.EndValue = this.EndValue;
			newClone.TickmarkInterval = this.TickmarkInterval;

			newClone.SetComponent( this.GaugeComponent );

			return newClone;
		}
    }
}
