using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Text;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
    /// <summary>
    /// The IGaugeComponent interface exposes properties, methods, and attributes which are strictly designed to provide 
    /// a consistent development interface for code contained within this Gauge Control and should NOT be used by client-side code.
    /// </summary>
    public interface IGaugeComponent
    {
        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Invalidates the UI.
        /// </summary>
        void Invalidate();
				
        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. The site where this component is kept.
        /// </summary>
        ISite Site { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the bounding Rectangle of this instance.
        /// </summary>
        Rectangle Bounds { get; }
	
        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the version number of this instance's version.
        /// </summary>
        string Version { get; }
				
        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the SMoothingMode property of this control.
        /// </summary>
        SmoothingMode SmoothingMode { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the TextRenderingHint property of this control.
        /// </summary>
        TextRenderingHint TextRenderingHint { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the collection of GaugeEffect instances associated with this object.
        /// </summary>
        GaugeEffectCollection Effects { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the collection of Gauge instances associated with this object.
        /// </summary>
        GaugeCollection Gauges { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Gets the collection of GaugeAnnotation instances associated with this object.
        /// </summary>
        GaugeAnnotationCollection Annotations { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Indicates whether the control is currently in a designer.
        /// </summary>
        System.Boolean DesignMode { get; }

        /// <summary>
        /// <b>NOT FOR CLIENT-SIDE USE</b>. Raises the RenderLabel event.
        /// </summary>
        /// <param name="e">UltraGaugeRenderLabelEventArgs object that contains event data.</param>
        void OnRenderLabel(RenderLabelEventArgs e);
    }
}
