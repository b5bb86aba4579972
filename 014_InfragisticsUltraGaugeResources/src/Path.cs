using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// The display object for a <b>GraphicsPath</b> object.
	/// </summary>
	public class Path : PrimitiveShape
	{
		private GraphicsPath _GraphicsPath;

		/// <summary>
		/// Path objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Path()
			: this(null)
		{
		}

		/// <summary>
		/// Path objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		/// <param name="graphicsPath"></param>
		public Path(GraphicsPath graphicsPath)
		{
			this.GraphicsPath = graphicsPath;
		}

		/// <summary>
		/// Specifies the GraphicsPath object that will be associated with this path object.
		/// </summary>
		/// <remarks>
		/// <p class="body">If the selected brush element fill mode is <b>GradientBounds</b> the specified graphics path's bounds determine the bounds of the rectangle used to paint the gradient on the surface.</p> 
		/// </remarks>
		public virtual GraphicsPath GraphicsPath
		{
			get
			{
				return _GraphicsPath;
			}
			set
			{
				this._GraphicsPath = value;
			}
		}

		/// <summary>
		/// Creates a new copy of the Path object (deep copy).
		/// </summary>
		public virtual Path Clone()
		{
			Path toReturn = new Path();
			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;
			toReturn.Element = Element;
			toReturn.SetComponent(GaugeComponent);
			// The GraphicsPath is cloned so the copy can be transformed without altering the
			// source path.
			if (GraphicsPath != null)
				toReturn.GraphicsPath = GraphicsPath.Clone() as GraphicsPath;
			toReturn.Key = Key;
			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();
			return toReturn;
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}
	}
}
