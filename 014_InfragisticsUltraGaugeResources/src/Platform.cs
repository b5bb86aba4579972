/*
 * Drawing helpers: GetStringSizePixels measures text on a throwaway 1x1 bitmap, ScaleFontDown
 * calls it repeatedly to shrink a font until the text fits, and ScaleColor blends two colors
 * channel by channel.
 */
#region Using directives

using System;
using System.Drawing;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	public class Platform
	{
		private Platform()
		{
		}

		public static SizeF GetStringSizePixels(string str, Font font)
		{
			if (str == null || str.Length == 0)
				return SizeF.Empty;

			SizeF ret;
			// The bitmap provides a Graphics without needing a control; both are disposed once the
			// size has been read.
			using (Bitmap bitmap = new Bitmap(1, 1))
			using (Graphics graphics = Graphics.FromImage(bitmap))
			{
				ret = graphics.MeasureString(str, font);
			}

			return ret;
		}
        
		public static Font ScaleFontDown(string text, Font font, SizeF maximumSize)
		{
			Font returnFont = font;
			SizeF goalSize = Platform.GetStringSizePixels(text, returnFont);

            if (maximumSize.Width > 0 && maximumSize.Height > 0)
            {
                // Runs only when both limits are positive, and cuts the size by one percent per
                // pass, 12 then 11.88 then 11.7612, until the text fits.
                while (goalSize.Height > maximumSize.Height || goalSize.Width > maximumSize.Width)
                {
                    FontFamily fontFamily = returnFont.FontFamily;
                    float size = returnFont.Size;
                    FontStyle fontStyle = returnFont.Style;
                    GraphicsUnit graphicsUnit = returnFont.Unit;
                    // Only fonts made by this loop are disposed; the caller's font is returned
                    // untouched when it already fits, otherwise the caller receives a new Font.
                    if (returnFont != font)
                    {
                        returnFont.Dispose();
                    }
                    size = size - size / 100;
                    returnFont = new Font(fontFamily, size, fontStyle, graphicsUnit);
                    goalSize = Platform.GetStringSizePixels(text, returnFont);
                }
            }

		    return returnFont;
		}

		/// <summary>
		/// Value 0 gives maxColor and 1 gives minColor. For example, black to white at 0.25 gives
		/// 255 - 0.25·255 = 191 in each channel; each channel is clamped to 0 through 255.
		/// </summary>
		public static Color ScaleColor(Color minColor, Color maxColor, double value)
		{
			int rangeAlpha	= maxColor.A - minColor.A;
			int rangeRed	= maxColor.R - minColor.R;
			int rangeGreen	= maxColor.G - minColor.G;
			int rangeBlue	= maxColor.B - minColor.B;

			return Color.FromArgb(
				MathUtil.Trim((int)(maxColor.A - value * rangeAlpha), 0, 255),
				MathUtil.Trim((int)(maxColor.R - value * rangeRed), 0, 255),
				MathUtil.Trim((int)(maxColor.G - value * rangeGreen), 0, 255),
				MathUtil.Trim((int)(maxColor.B - value * rangeBlue), 0, 255)
				);
		}
	}
}
