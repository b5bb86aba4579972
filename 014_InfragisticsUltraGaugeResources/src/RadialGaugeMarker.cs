using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
    /// <summary>
    /// Base class for instantiable objects that are rendered atop a radial gauge to display values.
    /// </summary>
    public abstract class RadialGaugeMarker : GaugeMarker, IHaveAxis
    {
		#region Private Members
		private RadialGaugeScale _Scale;
		#endregion

        /// <summary>
        /// Creates a new instance of a <see cref="RadialGaugeMarker"/> object.
        /// </summary>
        protected RadialGaugeMarker(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Scale is dereferenced without a check, so this needs the marker to be on a scale.
		/// </summary>
		Axis IHaveAxis.GetAxis()
		{
			return this.Scale.Axis;
        }

		/// <summary>
		/// Returns the scale on which this marker is positioned.
		/// </summary>
		[Browsable(false)]
		public virtual RadialGaugeScale Scale
		{
			get { return this._Scale; }
		}

        internal void SetScale(RadialGaugeScale scale)
        {
			this._Scale = scale;
		}

		#region Map

		/// <summary>
		/// This returns NaN when there is no scale or axis. With Response enabled, its current
		/// value is used instead of the argument. Rounding to Precision is skipped when either
		/// number is NaN or Precision is zero. The result is an angle between the scale's
		/// StartAngle and EndAngle.
		/// </summary>
		public virtual double Map(object value)
		{
			if (this.Scale == null || this.Scale.Axis == null)
				return double.NaN;

			object v;

			if (this.Response.Enabled)
			{
				v = this.Response.GetCurrentValue();
			}
			else
			{
				v = value;
			}

			double d = MathUtil.GetDouble(v);
			double r = MathUtil.GetDouble(this.Precision);

			if (double.IsNaN(d) == false && double.IsNaN(r) == false && r != 0.0)
			{
				v = MathUtil.Round(d, r);
			}

			return this.Scale.Axis.Map(v, this.Scale.StartAngle, this.Scale.EndAngle);
		}	

		#endregion //Map
}
}
