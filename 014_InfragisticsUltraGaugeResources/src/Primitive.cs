using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Primitive is the base class for the various different gauge scene graph objects (eg. <b>Polygon</b>, <b>Text</b>, <b>GraphicsPath</b>, etc.)
	/// </summary>
	public abstract class Primitive : GaugeCollectionObject
	{
		/// <summary>
		/// Primitive objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		protected Primitive()
			: base(null)
		{
		}

		private bool _IsMouseOver;
	
		/// <summary>
		/// Used to determine if a mouse is over this object (read-only)
		/// </summary>
		public virtual bool IsMouseOver
		{
			get
			{
				return this._IsMouseOver;
			}
		}

		/// <summary>
		/// Hit test to see if the specified point is inside of the primitive, should be overridden by the derived classes.
		/// </summary>
		/// <param name="point"></param>
		/// <returns></returns>
		public virtual bool HitTest(Point point)
		{
			return false;
		}

		internal void SetMouseOver( bool mouseOver )
		{
			this._IsMouseOver = mouseOver;
		}

		private bool _IsMouseDown;
	
		/// <summary>
		/// Used to determine if a mouse button is currently pressed down (read-only)
		/// </summary>
		public virtual bool IsMouseDown
		{
			get
			{
				return this._IsMouseDown;
			}
		}

		internal void SetMouseDown( bool mouseDown )
		{
			this._IsMouseDown = mouseDown;
		}
		
		private GaugeAppearanceObject _Element;

		/// <summary>
		/// Specifies the element that was responsible for creating this primitive.  For example, in the RadialGauge it would be one of the RadialGaugeScale, DialAppearance, etc.                
		/// </summary>
		public virtual GaugeAppearanceObject Element
		{
			get
			{
				return _Element;
			}
			set
			{
				this._Element = value;
			}
		}		
	}
}
