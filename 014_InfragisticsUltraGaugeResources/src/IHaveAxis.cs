namespace Infragistics.UltraGauge.Resources
{
 	/// <summary>
	/// The IHaveAxis interface defines an interface which exposes an Axis implementation
	/// </summary>
	public interface IHaveAxis
	{
		/// <summary>
		/// <b>NOT FOR CLIENT-SIDE USE</b>. Returns the Axis instance associated with this class
		/// </summary>
		/// <returns>The instance of Axis associated with this class</returns>
		Axis GetAxis();
	}
}
