namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.Collections;
	using Infragistics.UltraGauge.Resources;

	/// <summary>
	/// Represents arguments for the event raised when a label is about to render.
	/// </summary>
	public class RenderLabelEventArgs : EventArgs
	{
		/// <summary>
		/// Initializes a new instance of the <see cref="RenderLabelEventArgs"/> class with specified arguments.
		/// </summary>
		/// <param name="context">A Hashtable that stores data that is used by the formatter tags in the current pass.</param>
		/// <param name="text">The text for the label.</param>
		public RenderLabelEventArgs(Hashtable context, string text)
		{
			this._Context = context;
			// Goes through the virtual setter, so an override in a subclass runs here.
			this.Text = text;
		}

		/// <summary>
		/// A Hashtable that stores data that is used by the formatter tags in the current pass.
		/// </summary>
		public virtual Hashtable Context
		{
			get
			{
				return this._Context;
			}
		}

		/// <summary>
		/// Returns or sets the text for the label.
		/// </summary>
		public virtual string Text
		{
			get
			{
				return this._Text;
			}
			set
			{
				this._Text = value;
			}
		}

		/// <summary>
		/// Kept as given, so the handler and the formatter share the same table.
		/// </summary>
		private Hashtable _Context;
		private string _Text;
	}
}
