using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Text;
using Infragistics.UltraGauge.Resources;
using Infragistics.UltraGauge.Resources.Render;
using Infragistics.Win.UltraWinGauge;
using Xunit;

namespace CsTests.Gauge
{
    public class GaugeTests
    {
        private static Bitmap Draw(Infragistics.UltraGauge.Resources.Gauge gauge, int width, int height)
        {
            PrimitiveCollection scene = new PrimitiveCollection();
            gauge.FillSceneGraph(scene);
            Bitmap bitmap = new Bitmap(width, height);
            using (Graphics graphics = Graphics.FromImage(bitmap))
            {
                graphics.Clear(Color.White);
                new GraphicsRenderer().Render(scene, graphics);
            }
            return bitmap;
        }

        private static bool IsColor(Bitmap bitmap, double x, double y, Color color)
        {
            return bitmap.GetPixel((int)Math.Round(x), (int)Math.Round(y)).ToArgb() == color.ToArgb();
        }

        // The licensed control that shows gauges is refused here: this owner stands in for it.
        private class Owner : IGaugeComponent
        {
            public int Invalidations;
            public readonly GaugeCollection gauges;
            public readonly GaugeEffectCollection effects;
            public readonly GaugeAnnotationCollection annotations;

            public Owner()
            {
                gauges = new GaugeCollection(this);
                effects = new GaugeEffectCollection(this);
                annotations = new GaugeAnnotationCollection(this);
            }

            public void Invalidate() { Invalidations++; }
            public ISite Site { get { return null; } }
            public Rectangle Bounds { get { return new Rectangle(0, 0, 100, 100); } }
            public string Version { get { return null; } }
            public SmoothingMode SmoothingMode { get { return SmoothingMode.None; } }
            public TextRenderingHint TextRenderingHint { get { return TextRenderingHint.SystemDefault; } }
            public GaugeEffectCollection Effects { get { return effects; } }
            public GaugeCollection Gauges { get { return gauges; } }
            public GaugeAnnotationCollection Annotations { get { return annotations; } }
            public bool DesignMode { get { return false; } }
            public void OnRenderLabel(RenderLabelEventArgs e) { }
        }

        [Fact]
        public void RadialNeedleIsDrawnAtTheAngleItsScaleGivesTheValue()
        {
            RadialGauge gauge = new RadialGauge();
            gauge.Bounds = new Rectangle(0, 0, 204, 204);
            RadialGaugeScale scale = new RadialGaugeScale();
            scale.StartAngle = 135;
            scale.EndAngle = 405;
            NumericAxis axis = new NumericAxis();
            axis.EndValue = 100;
            scale.Axis = axis;
            RadialGaugeNeedle needle = new RadialGaugeNeedle();
            needle.Value = 25d;
            needle.StartWidth = needle.EndWidth = 8;
            needle.BrushElement = new SolidFillBrushElement(Color.Blue);
            scale.Markers.Add(needle);
            gauge.Scales.Add(scale);

            // 25 on 0..100 over 135..405 degrees is 135 + 270 / 4.
            Assert.Equal(202.5, scale.Map(25d), 6);

            // The dial is the 200 x 200 square inside the 2 pixel margin, centred at (102, 102).
            using (Bitmap bitmap = Draw(gauge, 204, 204))
            {
                foreach (double radius in new double[] { 20, 50, 75 })
                {
                    double at = 202.5 * Math.PI / 180, elsewhere = 337.5 * Math.PI / 180;
                    Assert.True(IsColor(bitmap, 102 + radius * Math.Cos(at), 102 + radius * Math.Sin(at), Color.Blue), "needle at " + radius);
                    Assert.False(IsColor(bitmap, 102 + radius * Math.Cos(elsewhere), 102 + radius * Math.Sin(elsewhere), Color.Blue), "nothing at 75");
                }
            }
        }

        [Fact]
        public void LinearBarMarkerEndsWhereItsValueLiesOnTheScale()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.Bounds = new Rectangle(0, 0, 300, 100);
            LinearGaugeScale scale = new LinearGaugeScale();
            scale.StartExtent = 10;
            scale.EndExtent = 90;
            NumericAxis axis = new NumericAxis();
            axis.EndValue = 100;
            scale.Axis = axis;
            LinearGaugeBarMarker bar = new LinearGaugeBarMarker();
            bar.Value = 40d;
            bar.BrushElement = new SolidFillBrushElement(Color.Green);
            scale.Markers.Add(bar);
            gauge.Scales.Add(scale);

            // Inside the 2 pixel margin the gauge is x 2..298, y 2..98: the scale runs from
            // 2 + 296 * 10% = 31 to 2 + 296 * 90% = 268, so 40 lies at 31 + 237 * 40% = 125.8.
            // The bar starts at the gauge's left edge and covers y 45..54 (45% to 55% up).
            using (Bitmap bitmap = Draw(gauge, 300, 100))
            {
                Assert.True(IsColor(bitmap, 3, 50, Color.Green));
                Assert.True(IsColor(bitmap, 124, 50, Color.Green));
                Assert.False(IsColor(bitmap, 126, 50, Color.Green));
            }

            bar.Value = 90d;
            using (Bitmap bitmap = Draw(gauge, 300, 100))
            {
                // 31 + 237 * 90% = 244.3
                Assert.True(IsColor(bitmap, 243, 50, Color.Green));
                Assert.False(IsColor(bitmap, 245, 50, Color.Green));
            }
        }

        [Fact]
        public void BarIsPaintedWithWhatItsBrushesGive()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.Bounds = new Rectangle(0, 0, 300, 100);
            LinearGaugeScale scale = new LinearGaugeScale();
            NumericAxis axis = new NumericAxis();
            axis.EndValue = 100;
            scale.Axis = axis;
            LinearGaugeBarMarker bar = new LinearGaugeBarMarker();
            bar.Value = 100d;
            // Stops that do not lie at the gradient's ends still fill the whole bar.
            MultiStopLinearGradientBrushElement gradient = new MultiStopLinearGradientBrushElement();
            gradient.ColorStops.Add(new ColorStop { Color = Color.Green, Stop = 0.25f });
            gradient.ColorStops.Add(new ColorStop { Color = Color.Green, Stop = 0.75f });
            bar.BrushElement = gradient;
            // The outline, along y 45, takes its stroke's brush, or its stroke's colour when that
            // brush gives none (an image brush with no image).
            bar.StrokeElement = new StrokeElement();
            bar.StrokeElement.Thickness = 4;
            bar.StrokeElement.Color = Color.Black;
            bar.StrokeElement.BrushElement = new SolidFillBrushElement(Color.Red);
            scale.Markers.Add(bar);
            gauge.Scales.Add(scale);

            using (Bitmap bitmap = Draw(gauge, 300, 100))
            {
                Assert.True(IsColor(bitmap, 75, 50, Color.Green));
                Assert.True(IsColor(bitmap, 75, 45, Color.Red));
            }

            bar.StrokeElement.BrushElement = new ImageBrushElement();
            using (Bitmap bitmap = Draw(gauge, 300, 100))
                Assert.True(IsColor(bitmap, 75, 45, Color.Black));
        }

        [Fact]
        public void LinearTickmarksArePaintedBelowOrAboveTheMarkersAsZPositionSays()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.Bounds = new Rectangle(0, 0, 300, 100);
            LinearGaugeScale scale = new LinearGaugeScale();
            NumericAxis axis = new NumericAxis();
            axis.EndValue = 100;
            axis.TickmarkInterval = 50;
            scale.Axis = axis;
            // Tickmarks at 0, 50 and 100 run from 10% to 90% up the gauge; 50 lies at x 2 + 148 * 50% = 76.
            scale.MajorTickmarks.StartExtent = 10;
            scale.MajorTickmarks.EndExtent = 90;
            scale.MajorTickmarks.StrokeElement.Color = Color.Black;
            LinearGaugeBarMarker bar = new LinearGaugeBarMarker();
            bar.Value = 80d;
            bar.InnerExtent = 20;
            bar.OuterExtent = 80;
            bar.BrushElement = new SolidFillBrushElement(Color.Green);
            scale.Markers.Add(bar);
            gauge.Scales.Add(scale);

            using (Bitmap bitmap = Draw(gauge, 300, 100))
            {
                Assert.True(IsColor(bitmap, 76, 50, Color.Green));
                Assert.True(IsColor(bitmap, 76, 88, Color.Black));
            }

            scale.MajorTickmarks.ZPosition = LinearTickmarkZPosition.AboveMarkers;
            using (Bitmap bitmap = Draw(gauge, 300, 100))
                Assert.True(IsColor(bitmap, 76, 50, Color.Black));
        }

        [Fact]
        public void LinearScaleWhoseLabelsGetNoValuesIsStillDrawn()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.Bounds = new Rectangle(0, 0, 300, 100);
            LinearGaugeScale scale = new LinearGaugeScale();
            // On the axis 0..10, labels that start 5 in and stop 6 short have no value to show.
            scale.Axis = new NumericAxis();
            scale.Labels.PostInitial = 5;
            scale.Labels.PreTerminal = 6;
            LinearGaugeBarMarker bar = new LinearGaugeBarMarker();
            bar.Value = 10d;
            bar.BrushElement = new SolidFillBrushElement(Color.Green);
            scale.Markers.Add(bar);
            gauge.Scales.Add(scale);

            using (Bitmap bitmap = Draw(gauge, 300, 100))
                Assert.True(IsColor(bitmap, 75, 50, Color.Green));
        }

        [Fact]
        public void ClonedLinearGaugeDrawsItsScaleExtentsAndRanges()
        {
            LinearGauge gauge = new LinearGauge();
            gauge.Bounds = new Rectangle(0, 0, 300, 100);
            LinearGaugeScale scale = new LinearGaugeScale();
            scale.Axis = new NumericAxis();
            // The scale bar lies 20% to 40% up the gauge (y 59..78), the range 60% to 80% (y 21..40)
            // from 0 to 5, the left half of the scale.
            scale.InnerExtent = 20;
            scale.OuterExtent = 40;
            scale.BrushElement = new SolidFillBrushElement(Color.Green);
            LinearGaugeRange range = new LinearGaugeRange();
            range.StartValue = 0d;
            range.EndValue = 5d;
            range.InnerExtent = 60;
            range.OuterExtent = 80;
            range.BrushElement = new SolidFillBrushElement(Color.Red);
            scale.Ranges.Add(range);
            gauge.Scales.Add(scale);

            using (Bitmap bitmap = Draw(gauge.Clone(), 300, 100))
            {
                Assert.True(IsColor(bitmap, 75, 68, Color.Green));
                Assert.True(IsColor(bitmap, 20, 30, Color.Red));
            }
        }

        [Fact]
        public void ShowingOrHidingAnAnnotationRedrawsItsGauge()
        {
            Owner owner = new Owner();
            BoxAnnotation annotation = new BoxAnnotation(owner);
            owner.Annotations.Add(annotation);
            owner.Invalidations = 0;

            annotation.Visible = false;
            Assert.Equal(1, owner.Invalidations);
        }

        [Fact]
        public void HiddenAnnotationIsNotDrawn()
        {
            Owner owner = new Owner();
            BoxAnnotation annotation = new BoxAnnotation(owner);
            annotation.Bounds = new Rectangle(10, 10, 50, 50);
            annotation.BrushElement = new SolidFillBrushElement(Color.Blue);
            annotation.Visible = false;
            owner.Annotations.Add(annotation);

            using (Bitmap bitmap = new Bitmap(100, 100))
            using (Graphics graphics = Graphics.FromImage(bitmap))
            {
                graphics.Clear(Color.White);
                new UltraGaugeCore(owner).Render(graphics, bitmap.Size, new PrimitiveCollection());
                Assert.False(IsColor(bitmap, 30, 30, Color.Blue));
            }
        }

        [Fact]
        public void CreatingTheLicensedControlIsRefused()
        {
            Assert.Throws<LicenseException>(() => new UltraGauge());
        }
    }
}
