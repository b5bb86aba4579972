#region Using directives

using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using Infragistics.Win.UltraWinGauge;
using System.Drawing.Drawing2D;

#endregion // Using directives

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// StrokeElement is simply a wrapper for <see cref="System.Drawing.Pen"/>.  This WinForm
	/// object is sealed and cannot be inherited from.  In order to provide the ability to
	/// use additional features of Pen such as gradient lines, it is necessary to provide a
	/// surrogate class that can be inherited from.
	/// </summary>
	public class StrokeElement : GaugeAppearanceObject, ICloneable
	{
		#region Private variables

		/// <summary>
		/// One pixel is the default width and matches the DefaultValue attribute on Thickness.
		/// </summary>
		private double				_Thickness	= 1;
		private Color				_Color;
		private PenAlignment		_Alignment;
		private BrushElementCollection	_BrushElements	= new BrushElementCollection();
		private DashStyle			_DashStyle;


		#endregion // Private Variables

		#region ICloneable Members

		/// <summary>
		/// Returns a deep copy of the current object
		/// </summary>
		/// <returns></returns>
		object ICloneable.Clone()
		{
			return Clone();
		}

		/// <summary>
		/// Returns a deep copy of the current object
		/// </summary>
		/// <returns>A new, cloned instance of the current StrokeElement instance.</returns>
		public virtual StrokeElement Clone() 
		{
			StrokeElement s = new StrokeElement();
			s.Color = this.Color;
			// The copy is tied to the same gauge component as the source, not to a new one.
			s.SetComponent(this.GaugeComponent);
			s.Thickness = this.Thickness;
			s.Alignment = this.Alignment;
			s.DashStyle = this.DashStyle;

			if (this.BrushElement != null)
			{
				// The brush is copied through OnClone, so the copy and the original never share a
				// brush element. Extra brush elements beyond the first are not copied.
				s.BrushElement = this.BrushElement.OnClone() as BrushElement;
			}

			return s;
		}

		#endregion // ICloneable Members

		#region Constructor

		/// <summary>
		/// Initializes a new instance of the <see cref="StrokeElement"/> class.
		/// </summary>
		public StrokeElement() : this(null)
		{
		}


		/// <summary>
		/// Initializes a new instance of the <see cref="StrokeElement"/> class.
		/// </summary>
		public StrokeElement(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}


		#endregion // Constructor

		#region Public Methods

		#region Properties

		/// <summary>
		/// Gets/Sets the thickness of the line.
		/// </summary>
		[DefaultValue(1.0)]
		public virtual double Thickness
		{
			get
			{
				return this._Thickness;
			}
			set
			{
				this._Thickness = value;
			}
		}
		
		/// <summary>
		/// Gets/sets the <see cref="Color"/> of the line.
		/// </summary>
		[DefaultValue(typeof(Color),"")]
		public virtual Color Color
		{
			get
			{
				return this._Color;
			}
			set
			{
				this._Color = value;
			}
		}

		/// <summary>
		/// Gets/sets the <see cref="PenAlignment"/> of the line.
		/// </summary>
		[DefaultValue(System.Drawing.Drawing2D.PenAlignment.Center)]
		public virtual PenAlignment Alignment
		{
			get
			{
				return this._Alignment;
			}
			set
			{
				this._Alignment = value;
			}
		}
		
		/// <summary>
		/// Gets/Sets the first brush element item.
		/// </summary>
		/// <remarks>
		/// <p class="body">Setting the BrushElement property is equivalent to adding a new item into the BrushElements property, after first clearing all the other items.</p>
		/// Gets/Sets the first <see cref="BrushElement"/> object in the collection.
		/// </remarks>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			get
			{
				// The getter returns null when the collection is empty, and GetPen and Clone rely
				// on that to skip the brush path.
				if (this.BrushElements != null && this.BrushElements.Count > 0)
				{
					return this.BrushElements[0];
				}

				return null;
			}
			set
			{
				// Setting this clears the whole collection first, so any extra brush elements are
				// lost and only the new value stays.
				this.BrushElements.Clear();
				// A null value is still added here, which makes the collection hold one item even
				// though no usable brush is set.
				this.BrushElements.Add(value);
			}
		}

		/// <summary>
		/// Gets/sets the circular brush collection.
		/// </summary>
		[Browsable(false)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[EditorBrowsable(EditorBrowsableState.Never)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}


		/// <summary>
		/// Gets/sets the <see cref="System.Drawing.Drawing2D.DashStyle"/> of the line.
		/// </summary>
		[DefaultValue(System.Drawing.Drawing2D.DashStyle.Solid)]
		public virtual DashStyle DashStyle
		{
			get
			{
				return this._DashStyle;
			}
			set
			{
				this._DashStyle = value;
			}
		}


		#endregion // Properties

		#region Miscellaneous

		/// <summary>
		/// Returns a <see cref="Pen"/> equivalent to this instance of <see cref="StrokeElement"/>.
		/// </summary>
		/// <returns>A new <see cref="Pen"/> with the same appearance as this <see cref="StrokeElement"/></returns>
		public virtual Pen GetPen() 
		{
			// With RectangleF.Empty, a brush-filled stroke gets a zero-sized area grown only by
			// the thickness, so a gradient may come out too small to look right; use a bounds
			// overload for gradients.
			return this.GetPen(RectangleF.Empty);
		}


		/// <summary>
		/// Returns a <see cref="Pen"/> equivalent to this instance of <see cref="StrokeElement"/> that can be used to draw
		/// on the specified rectangle.  This is necessary for certain brush types, such as gradients, which need to know
		/// the rectangular area on which they will be drawing beforehand.
		/// </summary>
		/// <returns>A new <see cref="Pen"/> with the same appearance as this <see cref="StrokeElement"/> which can be used to draw with on the specified rectangle.</returns>
		public virtual Pen GetPen(Rectangle bounds) 
		{			
			return this.GetPen(new RectangleF(bounds.Left, bounds.Top, bounds.Width, bounds.Height) );
		}


		/// <summary>
		/// Returns a <see cref="Pen"/> equivalent to this instance of <see cref="StrokeElement"/> that can be used to draw
		/// on the specified rectangle.  This is necessary for certain brush types, such as gradients, which need to know
		/// the rectangular area on which they will be drawing beforehand.
		/// </summary>
		/// <returns>A new <see cref="Pen"/> with the same appearance as this <see cref="StrokeElement"/> which can be used to draw with on the specified rectangle.</returns>
		public virtual Pen GetPen(RectangleF bounds) 
		{			
			// Thickness is a double but Pen takes a float, so very precise widths are rounded. The
			// caller owns the returned Pen and must dispose it.
			Pen p = new Pen(this.Color, (float)this.Thickness);

			p.Alignment = this.Alignment;

			if (this.BrushElement != null)
			{
				// We need to inflate the bounds by the brush thickness since we
				// are stroking using a brush
				bounds.Inflate( (float)this.Thickness, (float)this.Thickness);

				// Setting Brush makes the pen take its fill from the brush, so the brush's look
				// overrides the Color passed to the constructor.
				Brush brush = this.BrushElement.GetBrush(bounds);
				if (brush != null)
					p.Brush = brush;
			}

			// DashStyle is applied after the brush is set, so the dash pattern holds for
			// brush-filled and plain pens alike.
			p.DashStyle = this.DashStyle;

			return p;
		}


		/// <summary>
		/// Returns a human-readable representation of the instance.
		/// </summary>
		/// <returns> A human-readable representation of the instance.
		/// </returns>
		public override string ToString()
		{
			return "Stroke: " + this.Thickness + " * " + this.Color.ToString();
		}


		#endregion // Miscellaneous

		#endregion // Public Methods
	}
}
