using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Brush element that builds a simple gradient on a graph object.
	/// </summary>
	public class SimpleGradientBrushElement : BrushElement
	{
		#region Member Variables
		private Gradient _GradientStyle;
		private Color _StartColor;
		private Color _EndColor;
		#endregion
		#region Constructors
		/// <summary>
		/// Initializes a new instance of the <see cref="SimpleGradientBrushElement"/> class.
		/// </summary>
		public SimpleGradientBrushElement() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="SimpleGradientBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		public SimpleGradientBrushElement(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{

		}
		#endregion
		#region Properties
		/// <summary>
		/// Returns or sets the <see cref="Gradient"/> type.
		/// </summary>
		public virtual Gradient GradientStyle
		{
			get 
			{ 
				return _GradientStyle; 
			}
			set 
			{ 
				_GradientStyle = value; 
			}
		}

		/// <summary>
		/// Returns or sets the starting color.
		/// </summary>
		[DefaultValue(typeof(Color), "")]
		public virtual Color StartColor
		{
			get 
			{ 
				return _StartColor; 
			}
			set 
			{ 
				_StartColor = value; 
			}
		}

		/// <summary>
		/// Returns or sets the ending color.
		/// </summary>
		[DefaultValue(typeof(Color), "")]
		public virtual Color EndColor
		{
			get 
			{ 
				return _EndColor; 
			}
			set 
			{ 
				_EndColor = value; 
			}
		}
		#endregion
		#region Methods
		/// <summary>
		/// Returns the Brush used for drawing on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		/// <param name="bounds">Boundry where the gradient effect will be applied.</param>
		/// <returns>Brush that will be used to draw.</returns>
		public override Brush GetBrush(RectangleF bounds)
		{
			// Add check for geometry that is 0 wide or high
			// to avoid a call to Brush constructors below
			//
			if (bounds.Height <= 0 || bounds.Width <= 0)
				return null;

			switch (this.GradientStyle)
			{
				// An undefined GradientStyle value falls through to the vertical gradient.
				default:
				case Gradient.Vertical:
					return new LinearGradientBrush(bounds, this.StartColor, this.EndColor, LinearGradientMode.Vertical);

				case Gradient.BackwardDiagonal:
					return new LinearGradientBrush(bounds, this.StartColor, this.EndColor, LinearGradientMode.BackwardDiagonal);

				case Gradient.ForwardDiagonal:
					return new LinearGradientBrush(bounds, this.StartColor, this.EndColor, LinearGradientMode.ForwardDiagonal);

				case Gradient.Horizontal:
					return new LinearGradientBrush(bounds, this.StartColor, this.EndColor, LinearGradientMode.Horizontal);
				
				case Gradient.VerticalBump:
					// This gradient goes from the start color to the end color and back to the start color
					//
				{
					// Angle 90 makes the gradient run top to bottom. The triangular blend peaks at
					// EndColor at the midpoint, then returns to StartColor.
					LinearGradientBrush b = new LinearGradientBrush(bounds, this.StartColor, this.EndColor, 90, true );
					b.SetBlendTriangularShape(.5f, 1);
					return b;
				}

				case Gradient.HorizontalBump:
					// This gradient goes from the start color to the end color and back to the start color
					//
				{
					LinearGradientBrush b = new LinearGradientBrush(bounds, this.StartColor, this.EndColor, 0, true );
					b.SetBlendTriangularShape(.5f, 1);
					return b;
				}

				case Gradient.Circular:
					// This gradient fills up the inscribed elipse.
					// Need to inflate the bounds so the resulting gradient covers the entire destination rectangle
					{
						// The diagonal of the bounds is used as the circle diameter, so the circle
						// covers all four corners. Example: 30 by 40 gives 50, plus a 2 pixel
						// margin, so 52.
						double circleDiameter = Math.Sqrt((double)bounds.Width * bounds.Width + (double)bounds.Height * bounds.Height);
						int length = (int)circleDiameter + 2;

						var r = bounds;
						// Inflate takes half the growth on each side, keeping the circle centered
						// on the bounds.
						r.Inflate((length - bounds.Width) / 2.0F, (length - bounds.Height) / 2.0F);
						

						using (GraphicsPath path = new GraphicsPath())
						{
							path.AddEllipse(r);
							return GetPathGradientBrush(path, this.StartColor, this.EndColor, bounds);
						}
					}

				case Gradient.Rectangular:
					// This gradient fills up the destination rectangle.
					//
					using (GraphicsPath path = new GraphicsPath())
					{
						path.AddRectangle(bounds);
						return GetPathGradientBrush(path, this.StartColor, this.EndColor, bounds);
					}

				case Gradient.Elliptical:
					// This gradient fills up the destination rectangle.
					//
					{
						var r = bounds;
						double sqrt_2 = Math.Sqrt(2.0);
						// Multiplying each side by the square root of 2 gives an ellipse that
						// passes through the rectangle's corners; 2 pixels are added to cover
						// rounding. Example: 100 by 50 gives 143 by 72.
						int ellipseHeight = (int)(((double)bounds.Height) * sqrt_2) + 2;
						int ellipseWidth = (int)(((double)bounds.Width) * sqrt_2) + 2;
						r.Inflate((ellipseWidth - bounds.Width) / 2.0F, (ellipseHeight - bounds.Height) / 2.0F);
						using (GraphicsPath path = new GraphicsPath())
						{
							path.AddEllipse(r);
							return GetPathGradientBrush(path, this.StartColor, this.EndColor, bounds);
						}
					}
			}
		}

		/// <summary>
		/// The center is fixed at the middle of the bounds, not of the path, so the inflated paths
		/// above stay centered. The caller owns the returned brush.
		/// </summary>
		private static PathGradientBrush GetPathGradientBrush(GraphicsPath graphicsPath, Color fillColor, Color fillStopColor, RectangleF bounds)
		{
			PathGradientBrush brush = new PathGradientBrush(graphicsPath);

			brush.CenterColor = fillColor;
			brush.SurroundColors = new Color[] { fillStopColor };
			brush.CenterPoint = new PointF(bounds.Left + bounds.Width / 2.0F, bounds.Top + bounds.Height / 2.0F);

			return brush;
		}

		/// <summary>
		/// Returns a duplicate of the current instance.
		/// </summary>
		/// <returns>A new <see cref="SimpleGradientBrushElement"/> with the same parameters as the current instance.</returns>
		public virtual SimpleGradientBrushElement Clone()
		{
			SimpleGradientBrushElement brushElement = new SimpleGradientBrushElement();

			brushElement.StartColor = this.StartColor;
			brushElement.EndColor = this.EndColor;
			brushElement.SetComponent(GaugeComponent);

			// Key is not copied by this clone.
			brushElement.GradientStyle = GradientStyle;
			return brushElement;
		}

		/// <summary>
		/// Creates a copy of this instance.
		/// </summary>
		/// <returns>
		/// A new clone of this instance.
		/// </returns>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}
		#endregion
	}
}
