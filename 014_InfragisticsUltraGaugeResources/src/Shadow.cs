/*
 * Makes a drop-shadow copy of a scene primitive. The copy keeps the source's geometry, moved by an
 * offset worked out from Depth and Angle, and is filled and outlined with this shadow's own brush
 * and stroke. The dial drawing code adds the result to the scene just before the dial itself. Box,
 * Ellipse, Wedge, Polygon, Arc and Text are handled, and any other type yields null.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Classe providing a way to customize the rendering of drop shadows.
	/// </summary>
	public class Shadow : GaugeAppearanceObject
	{
		/// <summary>
		/// Defines the shadow object.
		/// </summary>
		public Shadow()
			: this(null)
		{
		}

		/// <summary>
		/// Defines the shadow object
		/// </summary>
		public Shadow(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			StrokeElement = new StrokeElement(gaugeComponent);
		}

		/// <summary>
		/// Returns the shadow to be painted based on the passed in primitive.
		/// </summary>
		/// <param name="sourcePrimitive"></param>
		/// <returns></returns>
		public virtual Primitive GetShadowPrimitive(Primitive sourcePrimitive)
		{
			// Angle is in degrees and is turned into radians here. Example: Depth 5 and Angle 45
			// give about 3.54 on each axis. Angle 0 gives (5, 0).
			float offsetX = (float)(Depth * Math.Cos(Math.PI * Angle / 180.0));
			float offsetY = (float)(Depth * Math.Sin(Math.PI * Angle / 180.0));

			if (sourcePrimitive is Box)
			{
				Box primitive = (Box)sourcePrimitive;

				// The offset is added in floating point and then rounded, so 3.54 becomes 4. The
				// width and height stay the same.
				Rectangle rect = Rectangle.Round(new RectangleF(primitive.Bounds.X + offsetX, primitive.Bounds.Y + offsetY, primitive.Bounds.Width, (float)primitive.Bounds.Height));
				Box newBox = new Box(rect);
				newBox.BrushElement = BrushElement;
				newBox.StrokeElement = StrokeElement;
				return newBox;
			}


			if (sourcePrimitive is Ellipse)
			{
				Ellipse primitive = (Ellipse)sourcePrimitive;
				Ellipse ellipse = new Ellipse();
				ellipse.Bounds = Rectangle.Round(new RectangleF(primitive.Bounds.X + offsetX, primitive.Bounds.Y + offsetY, primitive.Bounds.Width, (float)primitive.Bounds.Height));
				ellipse.BrushElement = BrushElement;
				ellipse.StrokeElement = StrokeElement;

				return ellipse;
			}

			if (sourcePrimitive is Wedge)
			{
				Wedge primitive = (Wedge)sourcePrimitive;
				Wedge wedge = new Wedge();
				wedge.Bounds = Rectangle.Round(new RectangleF(primitive.Bounds.X + offsetX, primitive.Bounds.Y + offsetY, primitive.Bounds.Width, (float)primitive.Bounds.Height));
				// Start and end angles and both extents are copied so the shadow follows the
				// outline of the source wedge.
				wedge.StartAngle = primitive.StartAngle;
				wedge.EndAngle = primitive.EndAngle;
				wedge.InnerExtent = primitive.InnerExtent;
				wedge.OuterExtent = primitive.OuterExtent;
				wedge.BrushElement = BrushElement;
				wedge.StrokeElement = StrokeElement;
				return wedge;
			}
			if (sourcePrimitive is Polygon)
			{
				Polygon primitive = (Polygon)sourcePrimitive;
				Polygon poly = null;
				// A polygon with null or empty Points leaves poly as null. No shadow is returned
				// here and the remaining type checks run.
				if (primitive.Points != null && primitive.Points.Length > 0)
				{
					PointF[] points = new PointF[primitive.Points.Length];
					for (int i = 0; i < primitive.Points.Length; i++)
						points[i] = new PointF(primitive.Points[i].X + offsetX, primitive.Points[i].Y + offsetY);
					poly = new Polygon(points);

				}
				if (poly != null)
				{
					poly.BrushElement = BrushElement;
					poly.StrokeElement = StrokeElement;
					return poly;
				}
			}

			if (sourcePrimitive is Arc)
			{
				Arc primitive = (Arc)sourcePrimitive;
				Arc arc = new Arc();
				arc.BrushElement = BrushElement;
				arc.StrokeElement = StrokeElement;
				Rectangle rect = primitive.Bounds;
				// Here the offset is truncated by the int cast, so 3.54 moves the shape by 3, not
				// the 4 that the rounding branches give.
				rect.Offset((int)offsetX, (int)offsetY);
				arc.Bounds = rect;
				arc.StartAngle = primitive.StartAngle;
				arc.EndAngle = primitive.EndAngle;
				arc.InnerExtentStart = primitive.InnerExtentStart;
				arc.InnerExtentEnd = primitive.InnerExtentEnd;
				return arc;
			}
			if (sourcePrimitive is Text)
			{
				Text primitive = (Text)sourcePrimitive;
				// Text gets only a brush, with no stroke, and keeps the source's font, rotation
				// and string.
				Text text = new Text();
				text.BrushElement = BrushElement;
				text.RotationAngle = primitive.RotationAngle;
				text.Font = primitive.Font;
				text.TextString = primitive.TextString;
				Rectangle rect = primitive.Bounds;
				rect.Offset((int)offsetX, (int)offsetY);
				text.Bounds = rect;
				return text;
			}

			return null;
		}

		/// <summary>
		/// This is the distance the shadow is moved, in the same units as the primitive bounds. A
		/// value of 0 puts the shadow exactly under the shape.
		/// </summary>
		private int _Depth = 5;

		/// <summary>
		/// Determines the depth of the drop shadow effect.
		/// </summary>
		[DefaultValue(5)]
		public virtual int Depth
		{
			get { return _Depth; }
			set { _Depth = value; }
		}

		/// <summary>
		/// Specifies the settings for the brush element that will be used to fill in the primitive.						
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			get
			{
				if (null != this.BrushElements && this.BrushElements.Count > 0)
					return this.BrushElements[0];

				return null;
			}
			set
			{
				// Clearing before adding keeps at most this one element in the collection, which
				// is the only one the getter reads.
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}
		}

		private BrushElementCollection _BrushElements = new BrushElementCollection();

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		[Browsable(false)]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		private StrokeElement _StrokeElement;

		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual StrokeElement StrokeElement
		{
			get
			{
				return _StrokeElement;
			}
			set
			{
				this._StrokeElement = value;
			}
		}

		private double _Angle = 45;

		[DefaultValue(45d)]
		public virtual double Angle
		{
			get
			{
				return this._Angle;
			}
			set
			{
				this._Angle = value;
			}
		}

		/// <summary>
		/// Returns a clone of the current element.
		/// </summary>
		public virtual Shadow Clone()
		{
			// The constructor already creates a new StrokeElement. If this shadow's stroke is
			// null, the clone keeps that fresh stroke rather than null.
			Shadow toReturn = new Shadow();
			toReturn.Angle = Angle;

			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;

			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();

			toReturn.Depth = Depth;
			// The component is set last so that it reaches the brush and stroke assigned above.
			toReturn.SetComponent(GaugeComponent);
			return toReturn;
		}
	}
}
