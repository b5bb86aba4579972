namespace Infragistics.UltraGauge.Resources 
{
	using System;
	using System.Drawing;
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;
	
	/// <summary>
	/// Defines the base class for all markers within a <see cref="LinearGaugeScale"/>.
	/// </summary>
	public abstract class LinearGaugeMarker : GaugeMarker, IHaveAxis
	{
		private LinearGaugeScale _Scale;

		///<summary>
		///Instantiates a new <see cref="LinearGaugeMarker"/>.
		///</summary>
		///<param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		protected LinearGaugeMarker(IGaugeComponent gaugeComponent) : base(gaugeComponent) {  }
		
		///<summary>
		///Gets the <see cref="LinearGaugeScale"/> instance containing this <see cref="LinearGaugeMarker"/> instance.
		///</summary>
		[Browsable(false)]
		public virtual LinearGaugeScale Scale 
		{ 
			get 
			{ 
				return this._Scale; 
			} 
		}

		internal void SetScale(LinearGaugeScale scale) 
		{
			// Internal so that the owning collection is the only code that binds a marker to a
			// scale.
			this._Scale = scale;
		}
	
		Axis IHaveAxis.GetAxis() 
		{
			if (this.Scale != null) 
			{
				return this.Scale.Axis;
			}
			return null;
		}

		/// <summary>
		/// Failsafe method to return the computed location of the marker.
		/// </summary>
		/// <param name="value">The object to be mapped, can be a Color, TimeSpan, DateTime, int, double. Strings are not supported at this time.</param>
		/// <returns>The mapped location, or <see cref="double.NaN"/> when the marker has no scale.</returns>
		public virtual double Map(object value) 
		{
			if (this.Scale == null)
			{
				// NaN signals that the marker has no place yet, and callers must check for it
				// before drawing.
				return double.NaN;
			}
			
			object val;
			// With the response on, the value argument is ignored and the animated position is
			// drawn instead.
			if (this.Response.Enabled)
			{
				val = this.Response.GetCurrentValue();
			}
			else
			{
				val = value;
			}
			double dVal = MathUtil.GetDouble(val);
			double dPrecision = MathUtil.GetDouble(this.Precision);
			// A NaN or zero precision means no rounding; Round(23.7, 0.5) is expected to give a
			// step of 0.5.
			if (!double.IsNaN(dVal) && !double.IsNaN(dPrecision) && dPrecision != 0.0)
			{
				val = MathUtil.Round(dVal, dPrecision);
			}

			return this.Scale.Map(val);
		}
	}
}
