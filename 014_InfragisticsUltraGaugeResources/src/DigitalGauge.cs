using System.ComponentModel;
using Infragistics.Shared;
using Infragistics.Win;
using Infragistics.Win.UltraWinGauge;
using System.Security;
using System.Security.Permissions;
using System.Resources;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A gauge that looks like the display on an LED device.
	/// </summary>
	public abstract class DigitalGauge : Gauge
	{
		#region Private Variables
		/// <summary>
		/// Defaults match the DefaultValue attributes below; if they drift apart, the designer will
		/// serialize values it treats as unchanged or skip ones that differ.
		/// </summary>
		private string _Text = "00000";
		private int _Digits = 5;
		private double _DigitSpacing = 6f;
		private BrushElementCollection _FontBrushElements = new BrushElementCollection();
		#endregion	//Private Variables

		#region Constructor
		/// <summary>
		/// Creates a new DigitalGauge instance
		/// </summary>
		protected DigitalGauge( IGaugeComponent gaugeComponent ) : base( gaugeComponent )
		{	
		}
		#endregion	//Constructor

		#region Public Methods

		#region Text

		/// <summary>
		/// Gets or sets the number that will be shown by the DigitalGauge
		/// </summary>
		[ DefaultValue( "00000" ) ]
        [LocalizedDescription("SR_DigitalGauge_Text")]
		public virtual string Text
		{
			get
			{
				return this._Text;
			}

			set
			{
				// No check ties Text to Digits; a string longer or shorter than the digit count is
				// stored as given.
				this._Text = value;
			}
		}

		#endregion	//Text

		#region Digits

		/// <summary>
		/// Gets or sets the number of digits in the DigitalGauge
		/// </summary>
        [LocalizedDescription("SR_DigitalGauge_Digits")]
		[ DefaultValue( 5 ) ]
		public virtual int Digits
		{
			get
			{
				return this._Digits;
			}

			set
			{
				this._Digits = value;
			}
		}

		#endregion	//Digits

		#region DigitSpacing

		/// <summary>
		/// Gets or sets the distance between numbers for the DigitalGauge
		/// </summary>
        [LocalizedDescription("SR_DigitalGauge_DigitSpacing")]
		[ DefaultValue( 6d ) ]
		public virtual double DigitSpacing
		{
			get
			{
				return this._DigitSpacing;
			}

			set
			{
				this._DigitSpacing = value;
			}
		}

		#endregion	//DigitSpacing

		#region FontBrushElement


		/// <summary>
		/// Gets or sets the BrushElement to be used when drawing the digits.
		/// </summary>
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden) ]
        [LocalizedDescription("SR_DigitalGauge_FontBrushElement")]
		public virtual BrushElement FontBrushElement
		{
			get
			{
                // The collection field is assigned once at construction and never replaced, so the
                // null check only matters to overrides; an empty collection yields null rather
                // than throwing.
                if (this.FontBrushElements != null && this.FontBrushElements.Count > 0)
                {
                    return this.FontBrushElements[0];
                }
                return null;
            }

			set
			{
                // Clearing first makes the assigned brush the only entry, so reading this property
                // back returns exactly the value set. Assigning null still leaves one element, a
                // null entry.
                this.FontBrushElements.Clear();
                this.FontBrushElements.Add(value);
            }
		}

		/// <summary>
		/// The collection of BrushElements to be used when drawing the digits
		/// </summary>
		[ PersistenceMode(PersistenceMode.InnerProperty)]
		[ DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[ Browsable(false)]
		[ EditorBrowsable(EditorBrowsableState.Never) ]
        public BrushElementCollection FontBrushElements { get { return _FontBrushElements; } }




        #endregion	//FontBrushElement

        #endregion	//Public Methods
    }
}
