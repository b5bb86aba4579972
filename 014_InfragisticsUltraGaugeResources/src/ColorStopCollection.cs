using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Design;
using System.Drawing.Drawing2D;
using System.ComponentModel;
using System.Data;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Provides instructions on the placement of colors in a <see cref="MultiStopRadialGradientBrushElement"/>
	/// </summary>
	[Editor("Infragistics.UltraGauge.Resources.Editor.ColorStopCollectionEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(UITypeEditor))]
	public class ColorStopCollection : GaugeCollectionBase
	{
		/// <summary>
		/// Initializes a new <see cref="ColorStopCollection"/>
		/// </summary>
		public ColorStopCollection() : this(null)
		{
		}

		/// <summary>
		/// Initializes a new <see cref="ColorStopCollection"/> with the specifed <see cref="GaugeComponent"/>
		/// </summary>
		/// <param name="gaugeComponent">The gauge component owns the object</param>
		public ColorStopCollection(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
		}

		/// <summary>
		/// Returns or sets the element at the specified index.
		/// </summary>
		/// <value>The element at the specified index.</value>
		public ColorStop this[int index] { get { return GetItem(index) as ColorStop; } set { List[index] = value; } }

		/// <summary>
		/// Adds an element to the current collection
		/// </summary>
		/// <param name="colorStop">The collection member to add.</param>
		/// <returns>The index at which the <paramref name="colorStop"/> parameter was added.</returns>
		public int Add(ColorStop colorStop)
		{
			return AddItem(colorStop);
		}

		/// <summary>
		/// Adds an element to the current collection.
		/// </summary>
		/// <param name="stop">The position of the color stop</param>
		/// <returns>The index at which the color stop was added</returns>
		public int Add(float stop)
		{
			ColorStop cs = new ColorStop();
			cs.Stop = stop;
			this.AddItem(cs);

			// Sorting must come before IndexOf so the neighbours found below are the stops just
			// below and above the new position.
			this.Sort();

			int index = this.IndexOf(cs);

			// interpolate the color
			// 
			if (index == 0 || index == this.Count - 1)
				return index;

			ColorStop rangeStart = this[index - 1];
			ColorStop rangeEnd = this[index + 1];

			// If a neighbour has the same Stop, divisor is zero and the float division gives
			// infinity or NaN rather than throwing.
			float divisor = rangeEnd.Stop - rangeStart.Stop;
			// Example: neighbours at 0.2 and 0.6 and a new stop at 0.3 give a percentStop of 0.25,
			// so each channel moves a quarter of the way from start to end.
			float percentStop = (stop - rangeStart.Stop) / divisor;

			byte r = (byte)(rangeStart.Color.R + percentStop * (rangeEnd.Color.R - rangeStart.Color.R));
			byte g = (byte)(rangeStart.Color.G + percentStop * (rangeEnd.Color.G - rangeStart.Color.G));
			byte b = (byte)(rangeStart.Color.B + percentStop * (rangeEnd.Color.B - rangeStart.Color.B));

			// Alpha is not blended here; FromArgb with three components always gives a fully
			// opaque color.
			cs.Color = Color.FromArgb(r, g, b);

			return index;
		}

		/// <summary>
		/// Returns zero-based the index of the specified element.
		/// </summary>
		/// <param name="colorStop">The colorstop to find.</param>
		/// <returns>The zero-based the index of the specified element.</returns>
		public int IndexOf(ColorStop colorStop)
		{
			return List.IndexOf(colorStop);
		}

		/// <summary>
		/// Removes the specified <see cref="ColorStop"/> from the colleciton
		/// </summary>
		/// <param name="colorStop">The <see cref="ColorStop"/> to remove.</param>
		public void Remove(ColorStop colorStop)
		{
			List.Remove(colorStop);
		}

		/// <summary>
		/// Gets an array of Color objects from the <see cref="ColorStopCollection"/>.
		/// </summary>
		/// <returns>An array of Color objects.</returns>
		public virtual Color[] GetColorArray()
		{
			Color[] colors = new Color[this.Count];

			for (int i = 0; i < this.Count; i++)
				colors[i] = this[i].Color;

			return colors;
		}

		/// <summary>
		/// Gets an array of float objects from the <see cref="ColorStopCollection"/>.
		/// </summary>
		/// <returns>An array of float objects.</returns>
		public virtual float[] GetStopArray()
		{
			float[] stops = new float[this.Count];

			for (int i = 0; i < this.Count; i++)
				stops[i] = this[i].Stop;

			return stops;
		}

		/// <summary>
		/// Returns a new <see cref="ColorBlend"/> that corresponds to the entries in the <see cref="ColorStopCollection"/>
		/// </summary>
		/// <returns>A new ColorBlend</returns>
		public virtual ColorBlend GetColorBlend()
		{
			// Colors and Positions are filled from the same ordered list, so entry i of one
			// matches entry i of the other.
			return new ColorBlend() { Colors = this.GetColorArray(), Positions = this.GetStopArray() };
		}

		/// <summary>
		/// Resets the positions/stops of the first and last elements.
		/// </summary>
		public virtual void Fix()
		{
			if (this.Count < 2)
				return;

			ColorStop lowest = null;
			ColorStop highest = null;

			foreach (ColorStop cs in this)
			{
				// Ties keep the first stop found for both the lowest and the highest. If every
				// Stop is equal, the same stop is set to 0 and then to 1.
				if (lowest == null || lowest.Stop > cs.Stop)
					lowest = cs;

				if (highest == null || highest.Stop < cs.Stop)
					highest = cs;
			}

			lowest.Stop = 0;
			highest.Stop = 1;

			// re-sort after the setting of the hsot (0 and 1 should be correct)
			this.Sort();
		}

		/// <summary>
		/// Sorts the elements in the collection based on their stop values
		/// </summary>
		public virtual void Sort()
		{
			// ArrayList.Sort is not stable, so stops with equal Stop values may swap places.
			this.List.Sort(ColorStopComparer.Instance);
		}

		private class ColorStopComparer : IComparer
		{
			public static ColorStopComparer Instance
			{
				get { return _Instance; }
			}

			#region IComparer Members

			int IComparer.Compare(object x, object y)
			{
				ColorStop csX = x as ColorStop;
				ColorStop csY = y as ColorStop;

				// Non-ColorStop items compare as equal, so they do not move relative to the
				// ColorStop entries around them.
				if (x == y || csX == null || csY == null)
					return 0;

				// Using Math.Sign on the float difference keeps the result within -1, 0 or 1, even
				// for very small differences.
				return Math.Sign(csX.Stop - csY.Stop);
			}

			#endregion

			private static ColorStopComparer _Instance = new ColorStopComparer();
		}

		/// <summary>
		/// Returns a table of values for the color stop collection.
		/// </summary>
		/// <returns>A <see cref="DataTable"/> that stores information regarding a color stop collection.</returns>
		public virtual DataTable GetTable()
		{
			// Builds a snapshot of the stops in the current list order. Later edits to the
			// collection are not reflected in the table.
			var table = new DataTable();
			//
			table.Columns.Add("Color", typeof(Color));
			table.Columns.Add("Stop", typeof(float));

			for (int i = 0; i < this.Count; i++)
			{
				ColorStop cs = this[i];
				Color color = cs.Color;
				float stop = cs.Stop;

				table.Rows.Add(new object[] { color, stop });
			}

			return table;
		}
	}

}
