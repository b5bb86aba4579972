using System;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// The stock textures as tables of grey values (0 to 255), indexed [row, column], which
	/// TextureBrushElement blends between its two colours.
	/// </summary>
	internal sealed class TextureValues
	{
		/// <summary>
		/// One more than the tile size: TextureBrushElement reads up to the upper bound only.
		/// </summary>
		private const int Size = 17;

		private TextureValues()
		{
		}

		/// <summary>
		/// Returns the grey table of a stock texture: line, grid and ring patterns are drawn from
		/// their names; the grainy surfaces are noise, the same for the same texture every time.
		/// </summary>
		public static byte[,] FromPreset(Texture texture)
		{
			byte[,] values = new byte[Size, Size];
			Random noise = new Random((int)texture + 1);
			for (int y = 0; y < Size; y++)
			{
				for (int x = 0; x < Size; x++)
				{
					double cx = x - Size / 2, cy = y - Size / 2;
					double radius = Math.Sqrt(cx * cx + cy * cy);
					bool on;
					switch (texture)
					{
						case Texture.Horizontal: on = y % 4 < 2; break;
						case Texture.Vertical: on = x % 4 < 2; break;
						case Texture.Bars: on = x % 8 < 5; break;
						case Texture.MetalCurtains: on = (x + y / 4) % 6 < 3; break;
						case Texture.Blocks:
						case Texture.Boxes: on = (x / 4 + y / 4) % 2 == 0; break;
						case Texture.Grate: on = x % 4 == 0 || y % 4 == 0; break;
						case Texture.Weave:
						case Texture.Canvas:
						case Texture.FabricA:
						case Texture.FabricB: on = ((x / 2) % 2 == 0) ^ ((y / 2) % 2 == 0) ^ (y % 2 == 0 && x % 4 == 0); break;
						case Texture.Staples: on = y % 4 == 0 && x % 8 < 6; break;
						case Texture.Diamonds: on = (Math.Abs(cx) + Math.Abs(cy)) % 8 < 4; break;
						case Texture.Arrow: on = Math.Abs(cx) < (y % 8); break;
						case Texture.Circle:
						case Texture.Button:
						case Texture.Eye: on = radius < 6; break;
						case Texture.Rings:
						case Texture.TwirlA:
						case Texture.TwirlB: on = (int)(radius + (texture == Texture.Rings ? 0 : Math.Atan2(cy, cx) * 2)) % 4 < 2; break;
						case Texture.Nubs: on = (x % 8 - 4) * (x % 8 - 4) + (y % 8 - 4) * (y % 8 - 4) < 6; break;
						default: values[y, x] = (byte)noise.Next(256); continue;
					}
					values[y, x] = on ? (byte)255 : (byte)0;
				}
			}
			return values;
		}
	}
}
