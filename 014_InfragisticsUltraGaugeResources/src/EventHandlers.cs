namespace Infragistics.UltraGauge.Resources
{
    /// <summary>
    /// Represents the method that handles mouse related events raised for a primitive.
    /// </summary>
    /// <param name="sender">The source of the event.</param>
    /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
    public delegate void GaugePrimitiveEventHandler(object sender, GaugePrimitiveEventArgs e);

    /// <summary>
    /// Represents the method that handles the RenderLabel event.
    /// </summary>
    /// <param name="sender">The source of the event.</param>
    /// <param name="e">RenderLabelEventArgs object that contains event data.</param>
    public delegate void RenderLabelEventHandler(object sender, RenderLabelEventArgs e);
}
