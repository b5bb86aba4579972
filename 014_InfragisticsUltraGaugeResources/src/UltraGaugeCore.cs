/*
 * Paints a gauge component onto a Graphics in stages: each visible gauge fills the scene primitive
 * collection, visible annotations add to it, enabled effects are applied to it, and a
 * GraphicsRenderer then draws the scene. The effects run after every gauge and annotation has
 * added its primitives, so they are applied to the whole scene.
 */
#region Using directives

using System.Drawing;
using System.Drawing.Drawing2D;
using System.Text;
using Infragistics.Win.UltraWinGauge;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	internal sealed class UltraGaugeCore
    {
		private IGaugeComponent	_GaugeComponent = null;

		public UltraGaugeCore(IGaugeComponent gaugeComponent)
		{
			this._GaugeComponent = gaugeComponent;
		}

		public void Render(Graphics graphics, Size size, PrimitiveCollection scene)
		{
			// The component's Default smoothing setting becomes AntiAlias; any other setting is
			// used as given.
			if ( this.GaugeComponent.SmoothingMode == SmoothingMode.Default )
				graphics.SmoothingMode = SmoothingMode.AntiAlias;
			else
				graphics.SmoothingMode = this.GaugeComponent.SmoothingMode;

			graphics.TextRenderingHint = this.GaugeComponent.TextRenderingHint;

			Rectangle bounds = new Rectangle( Point.Empty, size );

			// At design time with no gauges, a resource message is drawn, and rendering then
			// continues over an empty collection.
			if (this.GaugeComponent.Gauges.Count == 0 && this.GaugeComponent.Site != null && this.GaugeComponent.Site.DesignMode)
			{
				graphics.DrawString(SR.GetString("SR_No_Gauge_Present"), Text.FONT_DEFAULT, Brushes.Black, bounds);
			}

			foreach (Gauge
				gauge in this.GaugeComponent.Gauges)
			{
				if (gauge.Visible)
				{
					// Each visible gauge receives the whole drawing area as its RenderBounds
					// before adding primitives to the scene.
					gauge.RenderBounds = bounds;
					gauge.FillSceneGraph(scene);
				}
			}

			foreach( GaugeAnnotation 
				annotation in this.GaugeComponent.Annotations )
			{
				if (annotation.Visible)
					annotation.Render( scene, bounds );
			}

			foreach ( GaugeEffect
				effect in this.GaugeComponent.Effects )
			{
				if (effect.Enabled)
					effect.Apply( scene );
			}


			Infragistics.UltraGauge.Resources.Render.GraphicsRenderer renderer;

			renderer = new Infragistics.UltraGauge.Resources.Render.GraphicsRenderer();

			renderer.Render(scene, graphics);

			// In design mode, a resource string is drawn centered over the finished scene with a
			// semi-transparent gray brush of alpha 125.
			if (this.GaugeComponent.DesignMode)
			{
				using (Brush brush = new SolidBrush(Color.FromArgb(125, 50, 50, 50)))
				{
					using (StringFormat sf = new StringFormat())
					{
						sf.Alignment = StringAlignment.Center;
						sf.LineAlignment = StringAlignment.Center;
						graphics.DrawString(SR.GetString("SR_Beta_Watermark"), Text.FONT_DEFAULT, brush, bounds, sf);
					}
				}
			}
		}

		private IGaugeComponent GaugeComponent
		{
			get
			{
				return this._GaugeComponent;
			}
		}
	}
}
