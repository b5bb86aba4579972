namespace Infragistics.UltraGauge.Resources
{
	using System.ComponentModel;

	/// <summary>
	/// Defines the abstract base class of appearances used to render labels for a scale.
	/// </summary>
	/// <remarks>
	/// <p class="body">
	/// This class is the base class for all appearances which are specifically used for scale labels which are rendered along the arc of the <see cref="GaugeScale"/>. 
	/// This class has a notable change from the <see cref="LabelAppearance"/> in that it has <see cref="PreTerminal"/> and <see cref="PostInitial"/> properties.
	/// To specify how many labels should be within the start and end angles of the scale, you should set the <see cref="PreTerminal"/> and <see cref="PostInitial"/> to the number of
	/// labels you wish to be rendered <b>after</b> the start angle and before the end angles.
	/// </p>
	/// </remarks>
	public abstract class GaugeScaleLabelsAppearance : LabelAppearance
	{
		/// <summary>
		/// These are doubles, so fractional counts can be stored here.
		/// </summary>
		private double _PostInitial = 0;
		private double _PreTerminal = 0;
		private double _Frequency = 1;
		/// <summary>
		/// The default distance of 85 matches the DefaultValue attribute below.
		/// </summary>
		private double _Extent = 85;

		///<summary>
		///Instantiates a new <see cref="GaugeScaleLabelsAppearance"/>.
		///</summary>
		/// <param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		protected GaugeScaleLabelsAppearance(IGaugeComponent gaugeComponent) : base(gaugeComponent) { }

		/// <summary>
		/// Gets or sets the frequency at which labels are rendered for <see cref="ChangeType.Linear"/> appearances.
		/// </summary>
		/// <remarks>
		/// <p class="body">This value is only used when the <see cref="ChangeType"/> is not <see cref="ChangeType.Logarithmic"/>.</p>
		/// </remarks>
		/// <example>
		/// Here are some examples of the affect of the <see cref="Frequency"/> property.
		/// <p class="body">Frequency equals 3 with labels: 1, 4, 7, 10, 13, 16, ...</p>
		/// <p class="body">Frequency equals 5 with labels: 1, 6, 11, 16, 21, 26, 31 ...</p>
		/// </example>
		[DefaultValue(1D)]
		[LocalizedDescription("SR_GaugeSectionLabelsAppearance_Frequency")]
		public virtual double Frequency 
		{
			get { return this._Frequency; }
			set { this._Frequency = value; }
		}

		/// <summary>
		/// Gets or sets the number of items to suppress before the '<c>start</c>' as defined in <see cref="GaugeScale"/>.
		/// </summary>
		/// <remarks>
		/// <p class="body">You instruct the <see cref="GaugeScale"/> to suppress <see cref="PostInitial"/> number of values in the beginning of 
		/// <see cref="GaugeRange"/>.
		/// </p>
		/// </remarks>
		[DefaultValue(0.0D)]
		[LocalizedDescription("SR_GaugeSectionLabelsAppearance_PostInitial")]
		public virtual double PostInitial
		{
			get { return this._PostInitial; }
			set { this._PostInitial = value; }
		}
		/// <summary>
		/// Gets or sets the number of items to suppress before the '<c>end</c>' as defined in <see cref="GaugeScale"/>.
		/// </summary>
		/// <remarks>
		/// <p class="body">You instruct the <see cref="GaugeScale"/> to suppress <see cref="PreTerminal"/> number of values in the end of 
		/// <see cref="GaugeRange"/>.
		/// </p>
		/// </remarks>
		[DefaultValue(0.0D)]
		[LocalizedDescription("SR_GaugeSectionLabelsAppearance_PreTerminal")]
		public virtual double PreTerminal
		{
			get { return this._PreTerminal; }
			set { this._PreTerminal = value; }
		}
		/// <summary>
		/// Gets or sets the distance from the center of the scale that the labels should be positioned.
		/// </summary>
		/// <remarks>
		/// <p class="note">
		/// If you are using a block font, a large value for <see cref="Extent"/> may result in the digits being cut off, depending if the 
		/// block font calculates the size of its string based upon the physical representation of the characters, or by some additional padding.
		/// </p>
		/// </remarks>
		[DefaultValue(85.0D)]
		[LocalizedDescription("SR_GaugeSectionLabelsAppearance_Extent")]
		public virtual double Extent
		{
			get { return this._Extent; }
			set { this._Extent = value; }
		}

		///<summary>
		///Overriden. Returns the name of the class.
		///</summary>
		///<returns>The name of the class as a string.</returns>
		public override string ToString() 
		{
			// Returns a fixed name, which is what designers list for every subclass.
			return "Labels";
		}
	}
}
