namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.Drawing.Design;
	using System.ComponentModel;
	using Infragistics.Win.UltraWinGauge;
	using System.Drawing.Drawing2D;
	
	/// <summary>
	/// Defines the dynamic response for a GaugeMarker when responding to a new value.
	/// </summary>
	/// <remarks>
	/// <p class="body">
	/// The Response is controlled by passing in different changing values into <see cref="GaugeMarker.Value"/>. 
	/// The user can control the refresh rate at which 'Intermediate' values are computed between 
	/// setting one value and a new one with the <see cref="RefreshRate"/> property. 
	/// The <see cref="ResponseTime"/> property is an approximate time that the marker will take to respond 
	/// to the new value. The <see cref="StaticGain"/> is the gain in current value to the next value. Typically, this value is set to 1, but 
	/// should be set no lower than .1 and no higher than 5.
	/// </p>
	/// <p class="body">
	/// The <see cref="GaugeMarkerResponse.Enabled"/> defines whether the <see cref="GaugeMarker"/> responds dynamically. 
	/// </p>
	/// </remarks>
	/// <seealso cref="ResponseTime"/>
	/// <seealso cref="GaugeMarker.Value"/>
	/// <seealso cref="StaticGain"/>
	/// <seealso cref="RefreshRate"/>
	/// <seealso cref="GaugeMarker.Precision"/>
	/// <seealso cref="Enabled"/>
	public class GaugeMarkerResponse : GaugeAppearanceObject 
	{
		/// <summary>
		/// The default tick of 100 ms matches the DefaultValue attribute on RefreshRate; the timer
		/// interval itself is only set when RefreshRate is assigned or animation starts.
		/// </summary>
		private System.TimeSpan _RefreshRate = new System.TimeSpan(0,0,0,0,100);
		private System.TimeSpan _ResponseTime = new System.TimeSpan(0,0,1);
		private double _StaticGain = 1.0;
		private bool _Enabled;
		private System.Windows.Forms.Timer _Timer = new System.Windows.Forms.Timer();
		private System.Diagnostics.Stopwatch _StopWatch = new System.Diagnostics.Stopwatch();

		/// <summary>
		/// Instantiates a new <see cref="GaugeMarkerResponse"/>
		/// </summary>
		public GaugeMarkerResponse() : this(null, null) {  }

		/// <summary>
		/// Instantiates a new <see cref="GaugeMarkerResponse"/>
		/// </summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		/// <param name="axisProvider">An <see cref="IHaveAxis"/> provider.</param>
		public GaugeMarkerResponse(IGaugeComponent gaugeComponent, IHaveAxis axisProvider) : base(gaugeComponent) 
		{
			// The response uses a Windows Forms timer, so ticks run on the UI thread and need no
			// locking against the marker.
			this.Timer.Tick += new System.EventHandler(this.Timer_Tick);
			this.AxisProvider = axisProvider;
		}
		/// <summary>
		/// Gets the current value that should be used by endusers.
		/// </summary>
		/// <returns>The value the marker currently shows.</returns>
		public object GetCurrentValue() 
		{
			// While animating this is the interpolated position, not the target held in NextValue.
			return this.PreviousValue;
		}

		private void Timer_Tick(object sender, EventArgs e) 
		{
			// A null axis provider throws here; a provider whose axis is null simply skips the
			// step.
			Axis axis = this.AxisProvider.GetAxis();
			if (axis != null) 
			{
                
				double prev = axis.NumericOf(this.PreviousValue);
				double next = axis.NumericOf(this.NextValue);

				//i.e. total percent change to total range
				double k = (next - prev) / axis.GetNumericRange();
				// f is a time constant in ticks. With 1 s response time and 100 ms refresh, the
				// ratio term is 10/2 = 5, so f = 1e7 * 5 * 0.5 = 2.5e7 ticks. When k is 0, f is 0
				// and the exponent below is not finite.
				double f = (this.ResponseTime.Ticks * (this.ResponseTime.Ticks / this.RefreshRate.Ticks / 2d)) * System.Math.Abs(k);
		
				// The decay uses elapsed time since the start rather than tick counts, so timer
				// jitter does not change the curve.
				double v =  System.Math.Exp(- this.StaticGain * this.StopWatch.Elapsed.Ticks / f); 
				double v1 = prev;
				double v2 = next;
				// The value is pulled toward next, with StaticGain scaling the decay rate. Because
				// the starting point is overwritten each tick, the decay compounds.
				prev = ( v * (v1 - v2) ) + v2;

				this.PreviousValue = axis.InverseNumericOf(prev);

                // Exact floating equality; the timer stops only once the decay reaches next
                // exactly.
                if (prev == next)
                {
                    this.Timer.Stop();
                    this.StopWatch.Stop();
                    this.StopWatch.Reset();
                }
				
				this.Invalidate();
			}
		}
		/// <summary>
		/// Gets or sets the interval at which intermediate values are computed while the <see cref="GaugeMarker"/> responds to a value change.
		/// </summary>
		[DefaultValue(typeof(System.TimeSpan), "00:00:00.1000000")]
		[LocalizedDescription("SR_GaugeMarkerResponse_RefreshRate")]
		public virtual System.TimeSpan RefreshRate
		{
			get 
			{
				return this._RefreshRate;
			}
			set 
			{
				this._RefreshRate = value;
				// The cast truncates, so refresh rates below 1 ms give an interval of 0, which the
				// Windows Forms timer rejects.
				this.Timer.Interval = (int)RefreshRate.TotalMilliseconds;
				this.Invalidate();
			}
		}
		/// <summary>
		/// Gets or sets the marker's response time, which is the approximate time that it takes for the marker to respond to a new value.
		/// </summary>
		[DefaultValue(typeof(System.TimeSpan), "00:00:01")]
		[LocalizedDescription("SR_GaugeMarkerResponse_ResponseTime")]
		public virtual System.TimeSpan ResponseTime
		{
			get 
			{
				return this._ResponseTime;
			}
			set 
			{
				this._ResponseTime = value;
				this.Invalidate();
			}
		}
		///<summary>
		///Gets or sets the static gain.
		///</summary>
		/// <remarks>
		/// <p class="body">
		/// This value is typically 1, but can range from 0.1 to 5.
		/// </p>
		/// </remarks>
		[DefaultValue(1.0D)]
		[LocalizedDescription("SR_GaugeMarkerResponse_StaticGain")]
		public virtual double StaticGain
		{
			get 
			{
				return this._StaticGain;
			}
			set 
			{
				this._StaticGain = value;
				this.Invalidate();
			}
		}

		///<summary>
		///Gets or sets whether the <see cref="GaugeMarker"/> responds dynamically to new values.
		///</summary>
		[DefaultValue(false)]
		[LocalizedDescription("SR_GaugeMarkerResponse_Enabled")]
		public virtual bool Enabled
		{
			get 
			{
				return this._Enabled;
			}
			set 
			{
				this._Enabled = value;
				this.Invalidate();
			}
		}

		private System.Windows.Forms.Timer Timer { get { return this._Timer; } }
		private System.Diagnostics.Stopwatch StopWatch { get { return this._StopWatch; } }
		
		private object _PreviousValue;
		private object PreviousValue 
		{
			get 
			{
				return this._PreviousValue;
			}
			set 
			{
				this._PreviousValue = value;
			}
		}

		private object _NextValue;
		private object NextValue 
		{ 
			get 
			{
				return this._NextValue;
			}
			set 
			{
				this._NextValue = value;
			}

		}

		internal void NewValue(object value)
		{
			// The first value ever given becomes the shown value immediately, with no animation.
			if (this.PreviousValue == null)
			{
				this.PreviousValue = value;
				return;
			}
			else
			{
				this.NextValue = value;
			}

			// A value that arrives during an animation only retargets it; the stopwatch keeps
			// running from the first start.
			if (!this.Timer.Enabled)
			{
				this.Timer.Interval = (int)RefreshRate.TotalMilliseconds;
				this.Timer.Start();
				this.StopWatch.Start();
			}
		}

		private IHaveAxis _AxisProvider;
		private IHaveAxis AxisProvider 
		{ 
			get 
			{ 
				return this._AxisProvider; 
			}
			set 
			{
				this._AxisProvider = value;
			}
		}
	}
}
