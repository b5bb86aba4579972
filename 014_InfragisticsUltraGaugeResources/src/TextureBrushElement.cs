using System.ComponentModel;
using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Texture brush element
	/// </summary>
	public class TextureBrushElement : BrushElement
	{
		private Texture _Texture;
		private Color _StartColor = Color.White;
		private Color _EndColor = Color.Black;

		/// <summary>
		/// Texture brush element constructor
		/// </summary>
		public TextureBrushElement()
			: this(null)
		{
		}

		/// <summary>
		/// Texture brush element constructor
		/// </summary>
		/// <param name="gaugeComponent"></param>
		public TextureBrushElement(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
		}

		/// <summary>
		/// Specifies the predefined texture to use in the brush.
		/// </summary>
		/// <remarks>
		/// <p class="body">Using the <b>Texture</b> and the <b>StartColor</b> and <b>EndColor</b> properties the appearance of the filled region can be better manipulated.</p> 
		/// </remarks>
		public virtual Texture Texture
		{
			get
			{
				return _Texture;
			}
			set
			{
				_Texture = value;
			}
		}

		/// <summary>
		/// Specifies the color of the texture bitmap where the white bits occur.
		/// </summary>
		/// <remarks>
		/// <p class="body">Set the <b>StartColor</b> and <b>EndColor</b> properties to color to the texture, specifically specifying the color of the bitmap where the <i>white</i> bits (<b>StartColor</b>) and <i>black</i> bits (<b>EndColor</b>) occur.</p> 
		/// </remarks>
		[DefaultValue(typeof(Color), "White")]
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
		/// Specifies the color of the texture bitmap where the black bits occur.
		/// </summary>
		/// <remarks>
		/// <p class="body">Set the <b>StartColor</b> and <b>EndColor</b> properties to color to the texture, specifically specifying the color of the bitmap where the <i>white</i> bits (<b>StartColor</b>) and <i>black</i> bits (<b>EndColor</b>) occur.</p> 
		/// </remarks>
		[DefaultValue(typeof(Color), "Black")]
		public virtual Color EndColor
		{
			set
			{
				_EndColor = value;
			}
			get
			{
				return _EndColor;
			}
		}

		/// <summary>
		/// Creates a texture brush to use in filling regions of the scene graph.
		/// </summary>
		/// <param name="bounds">Bounds for the given region to be filled with a texture</param>
		/// <returns>Returns a texture brush</returns>
		public override System.Drawing.Brush GetBrush(RectangleF bounds)
		{
			// Get the texture values for this texture
			byte[,] textureValues = TextureValues.FromPreset(Texture);

			// GetLength gives the number of entries in each dimension, so the bitmap is the
			// same size as the table and every row and column is read.
			int width = textureValues.GetLength(1);
			int height = textureValues.GetLength(0);

			// create a bitmap and set the pixels into it
			Bitmap bitmap = new Bitmap(width, height);
			for (int i = 0; i < height; i++)
			{
				for (int j = 0; j < width; j++)
				{
					// The table is indexed [row, column] while SetPixel takes (x, y), hence the
					// swapped order.
					byte pixelValue = textureValues[i, j];
					// Each byte is mapped to a fraction of 0 to 255 and used to blend between
					// StartColor and EndColor; for example 0 gives one end color, 255 the other
					// and 128 about the midpoint.
					bitmap.SetPixel(j, i, Platform.ScaleColor(StartColor, EndColor, MathUtil.AsFraction(pixelValue, 0.0, 255.0)));
				}
			}
			// Create the texture brush using the bitmap
			return new TextureBrush(bitmap);
		}

		/// <summary>
		/// Creates a copy of the current element
		/// </summary>
		public virtual TextureBrushElement Clone()
		{
			TextureBrushElement toReturn = new TextureBrushElement();
			toReturn.SetComponent(GaugeComponent);
			toReturn.StartColor = StartColor;
			toReturn.EndColor = EndColor;
			// Texture is a preset value, so assigning it copies the choice without sharing any
			// bitmap.
			toReturn.Texture = Texture;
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
