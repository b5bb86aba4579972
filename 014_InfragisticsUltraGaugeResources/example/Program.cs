// Example for the gauge library (014): builds a radial gauge from the library's own classes,
// draws it with the library's GDI+ renderer to a PNG, and shows that the licensed UltraGauge
// control is refused.   Usage: mono GaugeExample.exe [out.png] [value]
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Globalization;
using Infragistics.UltraGauge.Resources;
using Infragistics.UltraGauge.Resources.Render;
using Infragistics.Win.UltraWinGauge;

namespace GaugeExample
{
	internal static class Program
	{
		private static int Main(string[] args)
		{
			string file = args.Length > 0 ? args[0] : "gauge.png";
			double value = args.Length > 1 ? double.Parse(args[1], CultureInfo.InvariantCulture) : 63;

			RadialGauge gauge = new RadialGauge();
			gauge.Bounds = new Rectangle(0, 0, 300, 300);
			gauge.Dial.BrushElement = new SolidFillBrushElement(Color.WhiteSmoke);
			gauge.Dial.StrokeElement.Color = Color.DimGray;
			gauge.Dial.StrokeElement.Thickness = 3;

			RadialGaugeScale scale = new RadialGaugeScale();
			scale.StartAngle = 135;
			scale.EndAngle = 405;
			NumericAxis axis = new NumericAxis();
			axis.StartValue = 0;
			axis.EndValue = 100;
			axis.TickmarkInterval = 10;
			scale.Axis = axis;
			scale.MajorTickmarks.StartExtent = 80;
			scale.MajorTickmarks.EndExtent = 92;
			scale.MajorTickmarks.StartWidth = 3;
			scale.MajorTickmarks.EndWidth = 3;
			scale.MajorTickmarks.BrushElement = new SolidFillBrushElement(Color.Black);
			scale.Labels.Extent = 68;
			scale.Labels.FormatString = "<DATA_VALUE:0>";
			scale.Labels.BrushElement = new SolidFillBrushElement(Color.Black);

			RadialGaugeRange range = new RadialGaugeRange();
			range.StartValue = 80;
			range.EndValue = 100;
			range.InnerExtent = 84;
			range.OuterExtent = 92;
			range.BrushElement = new SolidFillBrushElement(Color.IndianRed);
			scale.Ranges.Add(range);

			RadialGaugeNeedle needle = new RadialGaugeNeedle();
			needle.Value = value;
			needle.BrushElement = new SolidFillBrushElement(Color.DarkBlue);
			scale.Markers.Add(needle);
			gauge.Scales.Add(scale);

			PrimitiveCollection scene = new PrimitiveCollection();
			gauge.FillSceneGraph(scene);
			using (Bitmap bitmap = new Bitmap(300, 300))
			{
				using (Graphics graphics = Graphics.FromImage(bitmap))
				{
					graphics.SmoothingMode = SmoothingMode.AntiAlias;
					new GraphicsRenderer().Render(scene, graphics);
				}
				bitmap.Save(file, ImageFormat.Png);
			}
			Console.WriteLine("needle at {0} points to {1} degrees; drawn to {2}", value, needle.Map(value), file);

			try
			{
				new UltraGauge().Dispose();
				Console.WriteLine("UltraGauge created");
				return 1;
			}
			catch (LicenseException e)
			{
				Console.WriteLine("UltraGauge refused: " + e.Message);
				return 0;
			}
		}
	}
}
