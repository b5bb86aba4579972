using System;
using System.Collections;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.Drawing;
using System.Globalization;
using System.Reflection;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Lets the property grid edit a PointF as text ("x, y") and expand it into X and Y, and lets
	/// the designer serialize it as a constructor call.
	/// </summary>
	internal sealed class PointFConverter : TypeConverter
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
				stringValue = stringValue.Trim();
				if (stringValue.Length == 0)
					return PointF.Empty;

				if (culture == null)
					culture = CultureInfo.CurrentCulture;

				// The parts are separated by the culture's list separator, as in ConvertTo.
				string[] split = stringValue.Split(culture.TextInfo.ListSeparator[0]);
				if (split.Length != 2)
					throw new ArgumentException();

				TypeConverter floatConverter = TypeDescriptor.GetConverter(typeof(float));
				return new PointF(
					(float)floatConverter.ConvertFromString(context, culture, split[0]),
					(float)floatConverter.ConvertFromString(context, culture, split[1]));
			}
			return base.ConvertFrom(context, culture, value);
		}

		public override object ConvertTo(ITypeDescriptorContext context, CultureInfo culture, object value, Type destinationType)
		{
			if (destinationType == null)
				throw new ArgumentNullException("destinationType");

			if (value is PointF)
			{
				PointF point = (PointF)value;
				if (destinationType == typeof(string))
				{
					if (culture == null)
						culture = CultureInfo.CurrentCulture;
					TypeConverter floatConverter = TypeDescriptor.GetConverter(typeof(float));
					return floatConverter.ConvertToString(context, culture, point.X) + culture.TextInfo.ListSeparator + " "
						+ floatConverter.ConvertToString(context, culture, point.Y);
				}
				if (destinationType == typeof(InstanceDescriptor))
				{
					ConstructorInfo ctor = typeof(PointF).GetConstructor(new Type[] { typeof(float), typeof(float) });
					return new InstanceDescriptor(ctor, new object[] { point.X, point.Y });
				}
			}
			return base.ConvertTo(context, culture, value, destinationType);
		}

		public override object CreateInstance(ITypeDescriptorContext context, IDictionary propertyValues)
		{
			if (propertyValues == null)
				throw new ArgumentNullException("propertyValues");

			object x = propertyValues["X"];
			object y = propertyValues["Y"];
			if (!(x is float) || !(y is float))
				throw new ArgumentException();
			return new PointF((float)x, (float)y);
		}

		public override bool GetCreateInstanceSupported(ITypeDescriptorContext context)
		{
			return true;
		}

		public override PropertyDescriptorCollection GetProperties(ITypeDescriptorContext context, object value, Attribute[] attributes)
		{
			return TypeDescriptor.GetProperties(typeof(PointF), attributes).Sort(new string[] { "X", "Y" });
		}

		public override bool GetPropertiesSupported(ITypeDescriptorContext context)
		{
			return true;
		}
	}
}
