namespace Infragistics.UltraGauge.Resources
{
	using System;

	/// <summary>
	/// EventArgs used in event raised by gauge functionalities
	/// </summary>
	public class GaugePrimitiveEventArgs : EventArgs
	{
		/// <summary>
		/// May be null; the constructor does not check it.
		/// </summary>
		private Primitive _Primitive;

		/// <summary>
		/// Initializes an instance of EventArgs
		/// </summary>
		/// <param name="primitive">The Primitive which is related to current event</param>
		public GaugePrimitiveEventArgs( Primitive primitive )
		{
			_Primitive = primitive;
		}

		/// <summary>
		/// The Primitive which is related to current event
		/// </summary>
		public virtual Primitive Primitive
		{
			get
			{
				return _Primitive;
			}
		}
	}
}
