/*
 * Turns an ordered set of color stops into a GDI+ linear gradient brush drawn at a set angle.
 * GetBrush reads the stops on every call, so changes to ColorStops show up the next time a brush
 * is requested. Clone copies the stops and the angle. SetComponent passes the gauge component on
 * to the stop collection.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	public class MultiStopLinearGradientBrushElement : BrushElement
	{
		private ColorStopCollection _ColorStops;
		private float _Angle;

		public MultiStopLinearGradientBrushElement()
			: this(null)
		{
		}

		public MultiStopLinearGradientBrushElement(IGaugeComponent gaugeCompoennt)
			: base(gaugeCompoennt)
		{
			_ColorStops = new ColorStopCollection(gaugeCompoennt);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual ColorStopCollection ColorStops
		{
			get
			{
				return _ColorStops;
			}
		}

		[DefaultValue(0f)]
		public virtual float Angle
		{
			get
			{
				return _Angle;
			}
			set
			{
				_Angle = value;
			}
		}

		public override Brush GetBrush(RectangleF bounds)
		{
			// With fewer than two stops there is no gradient to build, so the method returns null
			// instead of a brush.
			if (ColorStops.Count < 2)
				return null;

			// The two end colors given here are replaced by the InterpolationColors set below. The
			// final true lets the angle scale with the shape of the bounds rectangle.
			LinearGradientBrush linearGradientBrush = new LinearGradientBrush(bounds, ColorStops[0].Color, ColorStops[ColorStops.Count - 1].Color, Angle, true);

			ColorBlend colorBlend = ColorStops.GetColorBlend();
			// GDI+ requires the blend to start at 0 and end at 1, so the end stops are pinned there.
			colorBlend.Positions[0] = 0f;
			colorBlend.Positions[colorBlend.Positions.Length - 1] = 1f;
			linearGradientBrush.InterpolationColors = colorBlend;

			return linearGradientBrush;
		}

		public virtual MultiStopLinearGradientBrushElement Clone()
		{
			MultiStopLinearGradientBrushElement retValue = new MultiStopLinearGradientBrushElement();

			// This replaces the empty collection the constructor made. SetComponent comes after it
			// so that the copied stops also receive the component.
			retValue._ColorStops = ColorStops.Clone() as ColorStopCollection;
			retValue.SetComponent(GaugeComponent);
			retValue.Key = Key;
			retValue.Angle = Angle;

			return retValue;
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}

		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent(gaugeComponent);
			ColorStops.SetComponent(GaugeComponent);
		}
	}
}
