using System.ComponentModel;
using System.Drawing.Drawing2D;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// A primitive shape is a scene graph object that represents a polygon, an ellipse, etc.						
	/// </summary>
	public abstract class PrimitiveShape : Primitive
	{
		private StrokeElement _StrokeElement;
		private BrushElementCollection _BrushElements = new BrushElementCollection();

		/// <summary>
		/// PrimitiveShape objects are typically created by a control when it creates the scene for its gauges.
		/// </summary>
		protected PrimitiveShape()
		{
		}

		/// <summary>
		/// Specifies the settings for the brush element that will be used to fill in the primitive.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual BrushElement BrushElement
		{
			get
			{
				// An empty collection yields null, which callers treat as "no fill".
				if ( null != this.BrushElements && this.BrushElements.Count > 0 )
					return this.BrushElements[0];

				return null;
			}
			set
			{
				// Assignment replaces every existing brush, so the collection holds exactly one
				// entry afterwards, even when the value is null.
				this.BrushElements.Clear( );
				this.BrushElements.Add( value );
			}
		}

		/// <summary>
		/// Used previously to specify a list of brush elements, this may go away.              
		/// </summary>
		[Browsable( false )]
		[EditorBrowsable( EditorBrowsableState.Never )]
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		public BrushElementCollection BrushElements
		{
			get
			{
				return this._BrushElements;
			}
		}

		/// <summary>
		/// Specifies the settings for the Stroke element that will be used to fill in the outline of the object.						
		/// </summary>
		public virtual StrokeElement StrokeElement
		{
			get
			{
				return this._StrokeElement;
			}
			set
			{
				this._StrokeElement = value;
			}
		}
	}
}
