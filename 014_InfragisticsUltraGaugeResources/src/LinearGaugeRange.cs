using System.ComponentModel;
using System.Drawing;
using System.Xml.Serialization;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{

	/// <summary>
	/// An object that defines a specific range of values in continua. Ranges are used to
	/// highlight regions of interest.
	/// </summary>
	/// <remarks>
	/// <p class="body">Ranges paint a filled band between the <see cref="GaugeRange.StartValue"/> and the <see cref="GaugeRange.EndValue"/> properties.</p>
	/// </remarks>
	public class LinearGaugeRange : GaugeRange
	{
		#region Private members
		// properties
		private double _InnerExtent = 75.0d;
		private double _OuterExtent = 100.0d;
		
		private Shadow _Shadow = null;
		#endregion //Private members

        /// <summary>
        /// Creates a new instance of the <see cref="LinearGaugeRange"/> object.
        /// </summary>
        public LinearGaugeRange() : this(null)
        {

        }
        /// <summary>
		/// Initializes a new instance of <see cref="LinearGaugeRange"/>
		/// </summary>
		public LinearGaugeRange(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
			this._Shadow = new Shadow(gaugeComponent);
		}	

		#region Public methods
		/// <summary>
		/// Returns or sets the inner extent of the range
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeRange_InnerExtent")]
		[DefaultValue((75.0))]
		public virtual double InnerExtent
		{
			get
			{
				return this._InnerExtent;
			}
			set
			{
				this._InnerExtent = value;
			}
		}

		/// <summary>
		/// Returns or sets the outer extent of the range
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeRange_OuterExtent")]
		[DefaultValue((100.0))]
		public virtual double OuterExtent
		{
			get
			{
				return this._OuterExtent;
			}
			set
			{
				this._OuterExtent = value;
			}
		}
	
              #endregion	//Public methods
	
		               #region Base class overrides

		#region OnClone
				
		/// <summary>
		/// Clones a this instance and returns the result
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
		#endregion //OnClone

		#endregion //Base class overrides

		#region  Public methods

		#region FillSceneGraph

		/// <summary>
		/// Fills the scene graph
		/// </summary>
		public override void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds)
		{
			// Only ranges on a LinearGaugeScale are drawn.
			LinearGaugeScale scale = this.Scale as LinearGaugeScale;

			if (scale == null)
				return;
					
			Box rangeBox = new Box();
			rangeBox.BrushElement = this.BrushElement;
			rangeBox.StrokeElement = this.StrokeElement;
			rangeBox.Bounds = this.GetRangeBounds(gaugeBounds);
			rangeBox.Element = this;
			// The shadow is added first so the range box paints over it.
			scene.Add(this.Shadow.GetShadowPrimitive(rangeBox));
			scene.Add(rangeBox);
		}

		#endregion

		#region [New] GetRangeBounds

		/// <summary>
		/// Calculates the bounds of this range.
		/// </summary>
		/// <param name="gaugeBounds">The gauge bounds in which the gauge elements will be rendered.</param>
		public virtual Rectangle GetRangeBounds(Rectangle gaugeBounds)
		{
			// This returns Rectangle.Empty when there is no linear scale or the gauge is not a
			// LinearGauge.
			LinearGaugeScale scale = this.Scale as LinearGaugeScale;

			if (scale == null)
				return Rectangle.Empty;

			LinearGauge gauge = scale.Gauge as LinearGauge;
			if (gauge == null)
				return Rectangle.Empty;

			int left;
			int right;
			int top;
			int bottom;

			// Horizontally, both extents are measured up from the bottom, so a larger extent gives
			// a smaller y. For example, Bottom 300, Height 200, Inner 75 and Outer 100 give top
			// 150 and bottom 100. The rectangle then starts at y 100 with height 50.
			if (gauge.Orientation == LinearOrientation.Horizontal)
			{
				left = (int)scale.Map(StartValue);
				right = (int)scale.Map(EndValue);
				top =
					(int)(gaugeBounds.Bottom -
					gaugeBounds.Height * (this.InnerExtent / 100.0d));

				bottom =
					(int)(gaugeBounds.Bottom -
					gaugeBounds.Height * (this.OuterExtent / 100.0d));
			}
			else
			{
				left =
					(int)(gaugeBounds.Left +
					gaugeBounds.Width * (this.InnerExtent / 100.0d));

				right =
					(int)(gaugeBounds.Left +
					gaugeBounds.Width * (this.OuterExtent / 100.0d));

				// Vertically, the height is Map(StartValue) minus Map(EndValue). It is positive
				// when the start maps below the end.
				top = (int)scale.Map(this.StartValue);
				bottom = (int)scale.Map(this.EndValue);
			}

			return new Rectangle(left, bottom, right - left, top - bottom);
		}
		#endregion // GetRangeBounds

		#endregion // Public methods


		#region Shadow
		/// <summary>        
		/// Returns/Sets the <see cref="Shadow"/> object associated with this object.
		/// </summary>
		[LocalizedDescription("SR_LinearGaugeRange_Shadow")]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public virtual Shadow Shadow
		{
			get { return this._Shadow; }
		}

		#endregion  // Shadow

		#region Clone
		/// <summary>
		/// Clones this instance.
		/// </summary>
		public virtual LinearGaugeRange Clone()
		{
			// The copy takes this component and cloned brush, stroke and shadow. The scale is not
			// copied.
			LinearGaugeRange range = new LinearGaugeRange();
			range.SetComponent(this.GaugeComponent);

			if (this.BrushElement != null)
				range.BrushElement = (this.BrushElement).OnClone() as BrushElement;

			if (this.StrokeElement != null)
				range.StrokeElement = this.StrokeElement.Clone();

			range._Shadow = this.Shadow.Clone();
			range.StartValue = this.StartValue;
			range.EndValue = this.EndValue;
			range.InnerExtent = this.InnerExtent;
			range.OuterExtent = this.OuterExtent;
			range.OuterExtent = this.OuterExtent;
			range.Key = this.Key;
			range.Visible = this.Visible;

			return range;
		}
		#endregion  // Clone
	}
}
