using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Line primitive, drawn with its StrokeElement from P1 to P2.
	/// </summary>
	public class Line : PrimitiveShape
	{
		private Point _P1;
		private Point _P2;

		/// <summary>
		/// Line objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		public Line()
		{
		}

		/// <summary>
		/// The start of the line.
		/// </summary>
		public virtual Point P1
		{
			get { return this._P1; }
			set { this._P1 = value; }
		}

		/// <summary>
		/// The end of the line.
		/// </summary>
		public virtual Point P2
		{
			get { return this._P2; }
			set { this._P2 = value; }
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			Line toReturn = new Line();
			toReturn.P1 = P1;
			toReturn.P2 = P2;
			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();
			toReturn.Element = Element;
			toReturn.SetComponent(GaugeComponent);
			toReturn.Key = Key;
			return toReturn;
		}
	}
}
