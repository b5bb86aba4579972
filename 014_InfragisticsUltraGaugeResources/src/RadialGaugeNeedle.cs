using System;
using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A needle that turns about the dial centre to point at the angle its scale gives the value.
	/// </summary>
	/// <remarks>
	/// <p class="body">The needle runs from <see cref="StartExtent"/> (a negative value makes a tail behind the
	/// centre) to <see cref="EndExtent"/>, both percentages of the dial radius, and narrows from
	/// <see cref="StartWidth"/> to <see cref="EndWidth"/> pixels. With <see cref="AllowDrag"/> set, the user can drag it to a new value.</p>
	/// </remarks>
	public class RadialGaugeNeedle : RadialGaugeMarker
	{
		private double _StartExtent = -20d;
		private double _EndExtent = 80d;
		private int _StartWidth = 6;
		private int _EndWidth = 1;
		private bool _AllowDrag;

		/// <summary>
		/// Creates a new instance of <see cref="RadialGaugeNeedle"/>
		/// </summary>
		public RadialGaugeNeedle() : this(null)
		{
		}

		public RadialGaugeNeedle(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Adds the needle, a polygon along the angle mapped from Value, to the scene.
		/// </summary>
		public override void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds)
		{
			// A needle with no scale, or a value the axis cannot place, draws nothing.
			if (Scale == null) return;
			double angle = this.Map(Value);
			if (double.IsNaN(angle)) return;

			PointF center = Geometry.CenterOf((RectangleF)gaugeBounds);
			double eccentricity = Geometry.Eccentricity(gaugeBounds);
			double theta = Geometry.DegreeToRadian(angle);
			PointF start = Geometry.EllipsePointAlternate(theta, eccentricity, center, gaugeBounds.Height / 2.0, this.StartExtent);
			PointF end = Geometry.EllipsePointAlternate(theta, eccentricity, center, gaugeBounds.Height / 2.0, this.EndExtent);

			// The sides lie 90 degrees either side of the needle's direction.
			double side = theta + Math.PI / 2;
			float sx = (float)Math.Cos(side), sy = (float)Math.Sin(side);
			float halfStart = this.StartWidth / 2f, halfEnd = this.EndWidth / 2f;

			Polygon needle = new Polygon(new PointF[] {
				new PointF(start.X - sx * halfStart, start.Y - sy * halfStart),
				new PointF(end.X - sx * halfEnd, end.Y - sy * halfEnd),
				new PointF(end.X + sx * halfEnd, end.Y + sy * halfEnd),
				new PointF(start.X + sx * halfStart, start.Y + sy * halfStart) });
			needle.BrushElement = this.BrushElement;
			needle.StrokeElement = this.StrokeElement;
			needle.Element = this;
			scene.Add(needle);
		}

		/// <summary>
		/// Returns or sets where the needle starts, as a percentage of the dial radius; a negative
		/// value puts the start behind the centre.
		/// </summary>
		[DefaultValue(-20d)]
		public virtual double StartExtent
		{
			get { return this._StartExtent; }
			set { this._StartExtent = value; }
		}

		/// <summary>
		/// Returns or sets where the needle's tip is, as a percentage of the dial radius.
		/// </summary>
		[DefaultValue(80d)]
		public virtual double EndExtent
		{
			get { return this._EndExtent; }
			set { this._EndExtent = value; }
		}

		/// <summary>
		/// Returns or sets the width of the needle at its start, in pixels.
		/// </summary>
		[DefaultValue(6)]
		public virtual int StartWidth
		{
			get { return this._StartWidth; }
			set { this._StartWidth = value; }
		}

		/// <summary>
		/// Returns or sets the width of the needle at its tip, in pixels.
		/// </summary>
		[DefaultValue(1)]
		public virtual int EndWidth
		{
			get { return this._EndWidth; }
			set { this._EndWidth = value; }
		}

		/// <summary>
		/// Returns or sets whether the user can drag the needle to a new value with the mouse.
		/// </summary>
		[DefaultValue(false)]
		public virtual bool AllowDrag
		{
			get { return this._AllowDrag; }
			set { this._AllowDrag = value; }
		}

		/// <summary>
		/// Clones a <see cref="RadialGaugeNeedle"/>
		/// </summary>
		public virtual RadialGaugeNeedle Clone()
		{
			// The copy has no gauge component and no scale until it is added to a collection.
			RadialGaugeNeedle instance = new RadialGaugeNeedle();
			if (this.BrushElement != null)
				instance.BrushElement = this.BrushElement.OnClone() as BrushElement;
			if (this.StrokeElement != null)
				instance.StrokeElement = this.StrokeElement.Clone();
			instance.StartExtent = this.StartExtent;
			instance.EndExtent = this.EndExtent;
			instance.StartWidth = this.StartWidth;
			instance.EndWidth = this.EndWidth;
			instance.AllowDrag = this.AllowDrag;
			instance.Value = Value;
			return instance;
		}

		protected internal override GaugeCollectionObject OnClone()
		{
			return this.Clone();
		}
	}
}
