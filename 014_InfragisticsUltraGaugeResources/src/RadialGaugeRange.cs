using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A band along a radial scale between <see cref="GaugeRange.StartValue"/> and
	/// <see cref="GaugeRange.EndValue"/>, used to highlight a region of interest.
	/// </summary>
	public class RadialGaugeRange : GaugeRange
	{
		private double _InnerExtent = 75.0d;
		private double _OuterExtent = 100.0d;
		private Shadow _Shadow = null;

		/// <summary>
		/// Creates a new instance of the <see cref="RadialGaugeRange"/> object.
		/// </summary>
		public RadialGaugeRange() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of <see cref="RadialGaugeRange"/>
		/// </summary>
		public RadialGaugeRange(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
			this._Shadow = new Shadow(gaugeComponent);
		}

		/// <summary>
		/// Returns or sets the inner edge of the range, as a percentage of the dial radius.
		/// </summary>
		[DefaultValue(75.0d)]
		public virtual double InnerExtent
		{
			get { return this._InnerExtent; }
			set { this._InnerExtent = value; }
		}

		/// <summary>
		/// Returns or sets the outer edge of the range, as a percentage of the dial radius.
		/// </summary>
		[DefaultValue(100.0d)]
		public virtual double OuterExtent
		{
			get { return this._OuterExtent; }
			set { this._OuterExtent = value; }
		}

		/// <summary>
		/// Returns the <see cref="Shadow"/> object associated with this object.
		/// </summary>
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public virtual Shadow Shadow
		{
			get { return this._Shadow; }
		}

		/// <summary>
		/// Fills the scene graph with a wedge from the angle of StartValue to the angle of
		/// EndValue on the scale.
		/// </summary>
		public override void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds)
		{
			// Only visible ranges on a RadialGaugeScale are drawn.
			RadialGaugeScale scale = this.Scale as RadialGaugeScale;
			if (scale == null || !this.Visible)
				return;

			Wedge wedge = new Wedge();
			wedge.Bounds = gaugeBounds;
			wedge.StartAngle = scale.Map(this.StartValue);
			wedge.EndAngle = scale.Map(this.EndValue);
			wedge.InnerExtent = this.InnerExtent;
			wedge.OuterExtent = this.OuterExtent;
			wedge.BrushElement = this.BrushElement;
			wedge.StrokeElement = this.StrokeElement;
			wedge.Element = this;
			// The shadow is added first so the range paints over it.
			scene.Add(this.Shadow.GetShadowPrimitive(wedge));
			scene.Add(wedge);
		}

		/// <summary>
		/// Clones this instance.
		/// </summary>
		public virtual RadialGaugeRange Clone()
		{
			RadialGaugeRange range = new RadialGaugeRange();
			range.SetComponent(this.GaugeComponent);
			if (this.BrushElement != null)
				range.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if (this.StrokeElement != null)
				range.StrokeElement = this.StrokeElement.Clone();
			range._Shadow = this.Shadow.Clone();
			range.StartValue = this.StartValue;
			range.EndValue = this.EndValue;
			range.InnerExtent = this.InnerExtent;
			range.OuterExtent = this.OuterExtent;
			range.Key = this.Key;
			range.Visible = this.Visible;
			return range;
		}

		/// <summary>
		/// Clones a this instance and returns the result
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
	}
}
