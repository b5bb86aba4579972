using System.Drawing;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A scene entry that changes the drawing surface (clipping, smoothing) for the primitives
	/// that follow it.
	/// </summary>
	public class GraphicsContext : Primitive
	{
		private bool _ResetClip;
		private Rectangle _ClipBounds = Rectangle.Empty;
		private GraphicsPath _ClipPath;
		private CombineMode _CombineMode = CombineMode.Replace;
		private bool _ChangeSmoothingMode;
		private SmoothingMode _SmoothingMode = SmoothingMode.Default;

		/// <summary>
		/// Creates a context that changes nothing until its properties are set.
		/// </summary>
		public GraphicsContext()
		{
		}

		/// <summary>
		/// Whether the clip region is reset to the whole surface.
		/// </summary>
		public virtual bool ResetClip
		{
			get { return this._ResetClip; }
			set { this._ResetClip = value; }
		}

		/// <summary>
		/// A rectangle to clip to; Rectangle.Empty for none.
		/// </summary>
		public virtual Rectangle ClipBounds
		{
			get { return this._ClipBounds; }
			set { this._ClipBounds = value; }
		}

		/// <summary>
		/// A path to clip to; null for none.
		/// </summary>
		public virtual GraphicsPath ClipPath
		{
			get { return this._ClipPath; }
			set { this._ClipPath = value; }
		}

		/// <summary>
		/// How the clip bounds or path combine with the current clip region.
		/// </summary>
		public virtual CombineMode CombineMode
		{
			get { return this._CombineMode; }
			set { this._CombineMode = value; }
		}

		/// <summary>
		/// Whether SmoothingMode is applied to the surface.
		/// </summary>
		public virtual bool ChangeSmoothingMode
		{
			get { return this._ChangeSmoothingMode; }
			set { this._ChangeSmoothingMode = value; }
		}

		/// <summary>
		/// The smoothing mode applied when ChangeSmoothingMode is set.
		/// </summary>
		public virtual SmoothingMode SmoothingMode
		{
			get { return this._SmoothingMode; }
			set { this._SmoothingMode = value; }
		}

		/// <summary>
		/// Makes this context switch the surface to the given smoothing mode.
		/// </summary>
		public virtual void SetSmoothingMode(SmoothingMode smoothingMode)
		{
			this.SmoothingMode = smoothingMode;
			this.ChangeSmoothingMode = true;
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			GraphicsContext toReturn = new GraphicsContext();
			toReturn.ResetClip = ResetClip;
			toReturn.ClipBounds = ClipBounds;
			if (ClipPath != null)
				toReturn.ClipPath = ClipPath.Clone() as GraphicsPath;
			toReturn.CombineMode = CombineMode;
			toReturn.ChangeSmoothingMode = ChangeSmoothingMode;
			toReturn.SmoothingMode = SmoothingMode;
			toReturn.Element = Element;
			toReturn.Key = Key;
			return toReturn;
		}
	}
}
