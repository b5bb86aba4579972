using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.Reflection;
using System.Globalization;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Represents the padding around an <see cref="ElementGaugeScaleComponent"/>
	/// </summary>
	[TypeConverter(typeof(Margin.MarginConverter))]
	public class Margin : GaugeAppearanceObject
	{
		private Measure _Measure;
		private double _Top;
		private double _Left;
		private double _Bottom;
		private double _Right;

		/// <summary>
		/// Initializes a new <see cref="Margin"/>
		/// </summary>
		public Margin() : this(0, 0, 0, 0)
		{
		}

		/// <summary>
		/// Initializes a new <see cref="Margin"/>
		/// </summary>
		/// <param name="value">Amount of padding for all four sides of the margin</param>
		public Margin(double value) : this(value, value, value, value)
		{
		}

		/// <summary>
		/// Initializes a new <see cref="Margin"/>
		/// </summary>
		/// <param name="left">Left padding</param>
		/// <param name="top">Top padding</param>
		/// <param name="right">Right padding</param>
		/// <param name="bottom">Bottom padding</param>
		public Margin(double left, double top, double right, double bottom) : base(null)
		{
			this.Left = left;
			this.Top = top;
			this.Right = right;
			this.Bottom = bottom;
		}

		/// <summary>
		/// Returns or sets the <see cref="Resources.Measure"/> of the padding on each side of the margin.
		/// </summary>
		[LocalizedDescription("SR_Margin_Measure")]
		public virtual Measure Measure
		{
			get
			{
				return this._Measure;
			}
			set
			{
				this._Measure = value;
			}
		}

		/// <summary>
		/// Returns or sets the amount of padding on the top of the margin
		/// </summary>
		[LocalizedDescription("SR_Margin_Top")]
		public virtual double Top
		{
			get
			{
				return this._Top;
			}
			set
			{
				this._Top = value;
			}
		}

		/// <summary>
		/// Returns or sets the amount of padding on the left side of the margin
		/// </summary>
		[LocalizedDescription("SR_Margin_Left")]
		public virtual double Left
		{
			get
			{
				return this._Left;
			}
			set
			{
				this._Left = value;
			}
		}

		/// <summary>
		/// Returns or sets the amount of padding on the bottom of the margin
		/// </summary>
		[LocalizedDescription("SR_Margin_Bottom")]
		public virtual double Bottom
		{
			get
			{
				return this._Bottom;
			}
			set
			{
				this._Bottom = value;
			}
		}

		/// <summary>
		/// Returns or sets the amount of padding on the right side of the margin
		/// </summary>
		[LocalizedDescription("SR_Margin_Right")]
		public virtual double Right
		{
			get
			{
				return this._Right;
			}
			set
			{
				this._Right = value;
			}
		}

		/// <summary>
		/// Returns a boolean indicating if this margin is equivalent to the object passed in.
		/// </summary>
		/// <param name="obj">Another margin object to compare to.</param>
		/// <returns>True if equivalent, otherwise False.</returns>
		public override bool Equals(object obj)
		{
			Margin m = obj as Margin;

			// Two margins are equal only when all four sides and the Measure match; the sides are
			// compared as exact doubles, with no tolerance.
			return m != null && m.Left == this.Left && m.Right == this.Right
				&& m.Top == this.Top && m.Bottom == this.Bottom
				&& m.Measure == this.Measure;
		}

		/// <summary>
		/// Returns the hash code for this margin
		/// </summary>
		/// <returns>The hash code value</returns>
		public override int GetHashCode()
		{
			// This uses the same fields as Equals, so equal margins always produce equal hash
			// codes. XOR means margins with their sides swapped share a hash code.
			return this.Left.GetHashCode() ^ this.Right.GetHashCode() ^ this.Top.GetHashCode() ^ this.Bottom.GetHashCode() ^ this.Measure.GetHashCode();
		}

		/// <summary>
		/// Creates an identical copy of the current instance
		/// </summary>
		/// <returns>A new margin object</returns>
		public virtual Margin Clone()
		{
			// The new margin starts with no component. SetComponent below attaches it to the same
			// owner as the source.
			Margin m = new Margin();
			m.Top = this.Top;
			m.Bottom = this.Bottom;
			m.Left = this.Left;
			m.Right = this.Right;
			m.Measure = this.Measure;
			m.SetComponent(this.GaugeComponent);
			return m;
		}

		/// <summary>
		/// Lets the property grid edit a Margin as text and expand it into its sides, and lets the
		/// designer serialize it as a constructor call.
		/// </summary>
		internal sealed class MarginConverter : TypeConverter
		{
			public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType)
			{
				if (sourceType == typeof(string))
					return true;
				return base.CanConvertFrom(context, sourceType);
			}

			public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType)
			{
				if (destinationType == typeof(InstanceDescriptor))
					return true;
				return base.CanConvertTo(context, destinationType);
			}

			public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
			{
				string stringValue = value as string;

				if (stringValue != null)
				{
					// A blank or whitespace-only string converts to null, not to a zero margin.
					stringValue = stringValue.Trim();

					if (stringValue.Length == 0)
						return null;

					if (culture == null)
						culture = CultureInfo.CurrentCulture;

					// Only the first character of the culture's list separator is used. For
					// example "1,2,3,4" in a culture with a comma separator gives left 1, top 2,
					// right 3, bottom 4.
					char sep = culture.TextInfo.ListSeparator[0];

					// split the string based on the separator they've indicated.
					//
					string[] split = stringValue.Split(sep);

					// Each part is parsed as a double in the same culture. A part that is not a
					// number makes the double converter throw before the count is checked.
					double[] values = new double[split.Length];
					TypeConverter doubleConverter = TypeDescriptor.GetConverter(typeof(double));

					for (int i = 0; i < values.Length; i++)
						values[i] = (double)doubleConverter.ConvertFromString(context, culture, split[i]);

					// One value sets all four sides and four values set each side in turn. Any
					// other count, such as two or three, throws ArgumentException.
					if (values.Length == 4)
						return new Margin(values[0], values[1], values[2], values[3]);
					else if(values.Length == 1)
						return new Margin(values[0]);
					else
						throw new ArgumentException();
				}
				return base.ConvertFrom(context, culture, value);
			}

			public override object ConvertTo(ITypeDescriptorContext context, CultureInfo culture, object value, Type destinationType)
			{
				if (destinationType == null)
				{
					throw new ArgumentNullException("destinationType");
				}

				if (value is Margin)
				{

					if (destinationType == typeof(string))
					{
						Margin margin = (Margin)value;

						if (culture == null)
							culture = CultureInfo.CurrentCulture;

						// A space follows the separator for readability. ConvertFrom still reads
						// this back because each part goes to the double converter, which accepts
						// the leading space.
						string separator = culture.TextInfo.ListSeparator + " ";
						// format the same as what we can parse in ConvertFrom
						TypeConverter doubleConverter = TypeDescriptor.GetConverter(typeof(double));
						string[] values = new string[4];
						int index = 0;

						values[index++] = doubleConverter.ConvertToString(context, culture, margin.Left);
						values[index++] = doubleConverter.ConvertToString(context, culture, margin.Top);
						values[index++] = doubleConverter.ConvertToString(context, culture, margin.Right);
						values[index++] = doubleConverter.ConvertToString(context, culture, margin.Bottom);

						return String.Join(separator, values);
					}
					else if (destinationType == typeof(InstanceDescriptor))
					{
						Margin margin = (Margin)value;
						Type type = typeof(Margin);
						// The descriptor names the four-double constructor, so Measure is not part
						// of the generated code. A margin built from it keeps the default Measure.
						ConstructorInfo ctor = type.GetConstructor(new Type[] { typeof(double), typeof(double), typeof(double), typeof(double) });

						if (ctor != null)
						{
							return new InstanceDescriptor(ctor, new object[] { margin.Left, margin.Top, margin.Right, margin.Bottom });
						}
					}
				}
		
				return base.ConvertTo(context, culture, value, destinationType);
			}

			public override object CreateInstance(ITypeDescriptorContext context, IDictionary propertyValues)
			{
				if (propertyValues == null)
				{
					throw new ArgumentNullException("propertyValues");
				}

				object left = propertyValues["Left"];
				object top = propertyValues["Top"];
				object right = propertyValues["Right"];
				object bottom = propertyValues["Bottom"];
				object measure = propertyValues["Measure"];

				// All five values must be present and of the right type. A missing key gives null,
				// which fails the type test and throws.
				if (!(left is double) || !(top is double) || !(right is double) || !(bottom is double) || !(measure is Measure))
				{
					throw new ArgumentException();
				}

				Margin scaleMargin = new Margin((double)left, (double)top, (double)right, (double)bottom);
				scaleMargin.Measure = (Measure)measure;

				return scaleMargin;
			}

			public override bool GetCreateInstanceSupported(ITypeDescriptorContext context)
			{
				return true;
			}

			public override PropertyDescriptorCollection GetProperties(ITypeDescriptorContext context, object value, Attribute[] attributes)
			{
				PropertyDescriptorCollection propDesc = TypeDescriptor.GetProperties(typeof(Margin), attributes);
				// Lists the sides in the same order the constructor and the string form use,
				// rather than alphabetically.
				return propDesc.Sort(new string[] { "Left", "Top", "Right", "Bottom" });
			}

			public override bool GetPropertiesSupported(ITypeDescriptorContext context)
			{
				return true;
			}
		}
	}
}
