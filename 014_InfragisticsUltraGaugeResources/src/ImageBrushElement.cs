using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Contains methods and properties for drawing an image on a <see cref="GaugeGraphics"/> object.
	/// </summary>
	public class ImageBrushElement : BrushElement
	{
		private Image _Image;
		private ImageFit _ImageFit = ImageFit.Stretch;

		/// <summary>
		/// Initializes a new instance of the <see cref="ImageBrushElement"/> class.
		/// </summary>
		public ImageBrushElement() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="ImageBrushElement"/> class.
		/// </summary>
		/// <param name="gaugeComponent">Gauge component that owns the object.</param>
		public ImageBrushElement(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets the image that specifies where to draw on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		[LocalizedDescription("SR_ImageBrushElement_Image")]
		[DefaultValue(null)]
		public virtual Image Image
		{
			get
			{
				return this._Image;
			}
			set
			{
				this._Image = value;
			}
		}

		/// <summary>
		/// Returns or sets a value constituting the placement of an image on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		[DefaultValue(ImageFit.Stretch)]
		[LocalizedDescription("SR_ImageBrushElement_ImageFit")]
		public virtual ImageFit ImageFit
		{
			get
			{
				return this._ImageFit;
			}
			set
			{
				this._ImageFit = value;
			}
		}

		/// <summary>
		/// Returns the Brush used for drawing on a <see cref="GaugeGraphics"/> object.
		/// </summary>
		/// <param name="bounds">Boundry where the image will be placed.</param>
		/// <returns>Brush that will be used to draw.</returns>
		public override Brush GetBrush(RectangleF bounds)
		{
			if (null == this.Image)
				return null;

			TextureBrush bitmap;

			switch (this.ImageFit)
			{
				case ImageFit.Stretch:
					
					bitmap = new TextureBrush(this.Image);

					// Example: a 50 by 25 image stretched over a 200 by 100 bounds gives a scale
					// of 4 on both axes.
					float scaleX = (float)bounds.Width / this.Image.Width;
					float scaleY = (float)bounds.Height / this.Image.Height;
					bitmap.ScaleTransform(scaleX, scaleY);
					break;

				case ImageFit.Center:
					// The image is drawn centered onto a bitmap the size of the bounds, and that
					// bitmap becomes the texture. A bounds under one pixel wide or high gives a
					// zero size, and the Bitmap constructor throws.
					Bitmap bmpCenter = new Bitmap((int)bounds.Width, (int)bounds.Height);
					Graphics g = Graphics.FromImage(bmpCenter);
					// If the image is larger than the bounds, the offset is negative and the image
					// is cropped evenly on both sides.
					PointF pointCenter = new PointF(bounds.Width / 2f - this.Image.Width / 2f,
						bounds.Height / 2f - this.Image.Height / 2f);
					g.DrawImage(this.Image, pointCenter);
					g.Dispose();
					bitmap = new TextureBrush(bmpCenter);
					bmpCenter.Dispose();
					break;

				case ImageFit.Tile:
				default:
					bitmap = new TextureBrush(this.Image); // ImageFit.Tile is default
					break;
			}

			// Moves the texture origin to the bounds corner so the pattern lines up with the
			// shape, not with the surface origin.
			bitmap.TranslateTransform(bounds.X, bounds.Y, MatrixOrder.Append);

			return bitmap;

		}

		/// <summary>
		/// Returns a duplicate of the current instance.
		/// </summary>
		/// <returns>A new <see cref="ImageBrushElement"/> with the same parameters as the current instance.</returns>
		public virtual ImageBrushElement Clone()
		{
			ImageBrushElement brushElement = new ImageBrushElement();

			brushElement.SetComponent(GaugeComponent);

			// The image is copied so that disposing or changing the original does not affect the
			// copy. Key is not copied here.
			if (this.Image != null)
				brushElement.Image = this.Image.Clone() as Image;

			brushElement.ImageFit = this.ImageFit;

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
	}
}
