using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
    /// <summary>
    /// An Indicator that fills a given area based on the percent of the range completed and can
    /// be styled like a bar or like a bulb-and-tube to mimic a thermometer.
    /// </summary>
    /// <remarks>
    /// <p class="body">Bar markers are useful as a map or a liquid gauge, where 
    /// they can show encroachment, as when the indicator overlaps with a range, in which case a
    /// portion of the bar can be painted in a contrasting color, such as red, to emphasize an alarm condition.</p>
    /// </remarks>
    public class RadialGaugeBarMarker : RadialGaugeMarker
    {
        #region Private Members

        // --- properties ---
        private double _SegmentSpan = 100d;
        private double _StartAngle;
        private double _OuterExtent = 60d;
        private double _InnerExtent = 55d;

        #endregion

        /// <summary>
        /// Creates a new instance of <see cref="RadialGaugeBarMarker"/>
        /// </summary>
        public RadialGaugeBarMarker() : this(null)
        {

        }
        public RadialGaugeBarMarker(IGaugeComponent gaugeComponent) : base(gaugeComponent)
        {
        }
        public override void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds)
        {
            // A marker with no scale draws nothing.
            if (Scale == null) return;

			// The wedge runs from this marker's StartAngle to the angle mapped from Value.
			Wedge wedge = new Wedge();
			wedge.StartAngle = this.StartAngle;
			// Map gives NaN when the scale has no axis.
			wedge.EndAngle = this.Map(Value);
			wedge.InnerExtent = this.InnerExtent;
			wedge.OuterExtent = this.OuterExtent;
			wedge.Bounds = gaugeBounds;
			wedge.BrushElement = this.BrushElement;
			wedge.StrokeElement = this.StrokeElement;

			//Calculate percentage of scale that bar takes up to then determine segment percent
			double segmentPercent = (wedge.EndAngle - wedge.StartAngle) / 360;
			// SegmentSpan is a percent of a full turn, converted here to a fraction of the wedge.
			// For example, a wedge from 0 to 90 gives 0.25, and SegmentSpan 5 gives 0.05 / 0.25 =
			// 0.2, which is five segments of 18 degrees. Equal start and end angles make this
			// infinite.
			double segmentSpan = this.SegmentSpan / 100 / segmentPercent;

			Wedge[] segments = wedge.Segment(segmentSpan);
			foreach (Wedge segment in segments)
			{
				segment.Element = this;
				scene.Add(segment);
			}
        }

        #region SegmentSpan

        /// <summary>
        /// Returns or sets a value that defines the percent of the axis length or radius to represent a segment of the bar. If 100, the bar will not
        /// be segmented (default for backwards compatability).
        /// </summary>
        [LocalizedDescription("SR_RadialGaugeBarMarker_SegmentSpan")]
        [DefaultValue((100d))]
        public virtual double SegmentSpan
        {
            get
            {
                return this._SegmentSpan;
            }
            set
            {
                this._SegmentSpan = value;
            }
        }

        #endregion
        #region StartAngle

        /// <summary>
        /// Returns or sets a value that specifies the starting angle of the bar, or zero, to begin at the beginning range  or minimum value of the radial gauge.
        /// </summary>
        [LocalizedDescription("SR_RadialGaugeBarMarker_StartAngle")]
        [DefaultValue((0d))]
        public virtual double StartAngle
        {
            get
            {
                return this._StartAngle;
            }
            set
            {
                this._StartAngle = value;
            }
        }

        #endregion
        #region OuterExtent

        /// <summary>
        /// Returns or sets a value that specifies the distance from the center of the radial gauge of the bar, designated
        /// by the radius of the gauge * (outer extent / 100)
        /// </summary>
        [LocalizedDescription("SR_RadialGaugeBarMarker_OuterExtent")]
        [DefaultValue((60d))]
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

        #endregion
        #region InnerExtent

        /// <summary>
        /// Returns or sets a value that specifies the distance from the center of the radial gauge of the bar, designated
        /// by the radius of the gauge * (inner extent / 100)
        /// </summary>
        [LocalizedDescription("SR_RadialGaugeBarMarker_InnerExtent")]
        [DefaultValue((55d))]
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
        #endregion

        #region Clone
        /// <summary>
        /// Clones a <see cref="RadialGaugeBarMarker"/>
        /// </summary>
        public virtual RadialGaugeBarMarker Clone()
        {
            // The copy has no gauge component and no scale until it is added to a collection.
            RadialGaugeBarMarker instance = new RadialGaugeBarMarker();
            instance.InnerExtent = this.InnerExtent;
            instance.OuterExtent = this.OuterExtent;

            if (this.BrushElement != null)
                instance.BrushElement = this.BrushElement.OnClone() as BrushElement;
            if (this.StrokeElement != null)
                instance.StrokeElement = this.StrokeElement.Clone();
            instance.SegmentSpan = this.SegmentSpan;
            instance.StartAngle = this.StartAngle;
            instance.Value = Value;
            return instance;
        }
		#endregion

		#region Private methods

		#region OnClone

		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
		#endregion //OnClone

		#endregion
    }
}
