// The renderer (Render.GraphicsRenderer) is internal and reached only through the licensed
// UltraGauge control, which is refused here; the example and the tests draw gauges with it directly.
using System.Runtime.CompilerServices;

[assembly: InternalsVisibleTo("GaugeExample")]
[assembly: InternalsVisibleTo("CsTests")]
