/*
 * Type converter for scalar gauge values that may be numbers or dates. ConvertFrom parses text
 * according to the axis of the edited object when that object implements IHaveAxis, and otherwise
 * tries a double and then a DateTime. CreateInstanceDescriptor tells designer serialization to
 * rebuild a value through double.Parse or the DateTime constructor that takes ticks; doubles are
 * written with round-trip "R" formatting in the invariant culture so the reloaded value matches
 * exactly.
 */
#region Using directives

using System;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.Drawing.Design;
using System.Globalization;
using System.Reflection;
using Infragistics.Win.UltraWinGauge;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
    internal class ScalarValueConverter : GaugeAppearanceObject.GaugeAppearanceObjectTypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType)
        {
            return sourceType == typeof(string) || base.CanConvertFrom(context, sourceType);
        }

        public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
        {
            string valueString = value as string;
            // A numeric axis forces double.Parse and a time axis forces DateTime.Parse, both in
            // the current culture; bad text throws from here, and other axis types fall through to
            // the guessing below.
            if (valueString != null && context != null)
            {
                IHaveAxis ctl = context.Instance as IHaveAxis;
                if (ctl != null)
                {
                    Axis a = ctl.GetAxis();
                    NumericAxis na = a as NumericAxis;
                    TimeAxis ta = a as TimeAxis;
                    if (na != null)
                        return double.Parse(valueString);
                    if (ta != null)
                        return DateTime.Parse(valueString);
                }
            }
            if (valueString != null)
            {
                // The number is tried first, so "5" becomes a double rather than a date; text that
                // is neither is returned unchanged as a string.
                double doubleValue = double.NaN;
                if (double.TryParse(valueString, NumberStyles.Any, null, out doubleValue))
                    return doubleValue;
                else
                {
                    try
                    {
                        return DateTime.Parse(valueString);
                    }
                    catch (FormatException)
                    { }
                }
            }
            return value;
        }

        protected override InstanceDescriptor CreateInstanceDescriptor(object value)
        {
            string valueString = value as string;
            if (valueString != null)
            {
                double doubleValue = double.NaN;
                // Numeric text is emitted as a double.Parse call on the original text.
                if (double.TryParse(valueString, NumberStyles.Any, null, out doubleValue))
                    return new InstanceDescriptor(typeof(double).GetMethod("Parse", BindingFlags.Public | BindingFlags.Static, null, new Type[] { typeof(string) }, null), new object[] { valueString });
                else
                {
                    try
                    {
                        DateTime dt = DateTime.Parse(valueString);
                        // Date text is reduced to its ticks, so the rebuilt DateTime has
                        // DateTimeKind.Unspecified.
                        return new InstanceDescriptor(typeof(DateTime).GetConstructor(new Type[] { typeof(long) }), new object[] { dt.Ticks });
                    }
                    catch (FormatException)
                    { }
                }
            }
            else if (value is double)
                return new InstanceDescriptor(typeof(double).GetMethod("Parse", BindingFlags.Public | BindingFlags.Static, null, new Type[] { typeof(string), typeof(IFormatProvider) }, null), new object[] { ((double)value).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture });
            else if (value is DateTime)
                return new InstanceDescriptor(typeof(DateTime).GetConstructor(new Type[] { typeof(long) }), new object[] { ((DateTime)value).Ticks });
            // Values that are not strings, doubles or DateTimes, and strings that parse as
            // neither, go to the base converter.
            return base.CreateInstanceDescriptor(value);
        }
    }
}
