namespace Infragistics.UltraGauge.Resources
{
	using System;
	using System.Drawing.Design;
	using System.ComponentModel;
	using System.ComponentModel.Design;
	using System.ComponentModel.Design.Serialization;
	using System.Reflection;
	using System.Globalization;

	/// <summary>
	/// Base class for resource types that define the appearance of a gauge or metric.
	/// </summary>
	[TypeConverter(typeof(GaugeAppearanceObjectTypeConverter))]
	public abstract class GaugeAppearanceObject
	{
		/// <summary>
		/// May be null until a collection or owner calls SetComponent.
		/// </summary>
		IGaugeComponent _GaugeComponent;

		/// <summary>
		/// Only descendants can create new instances.
		/// </summary>
		protected GaugeAppearanceObject(IGaugeComponent gaugeComponent)
		{
			this._GaugeComponent = gaugeComponent;
		}

		/// <summary>
		/// The gauge component to which this appearance object is associated.
		/// </summary>
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual IGaugeComponent GaugeComponent
		{
			get
			{
				return this._GaugeComponent;
			}
		}

		/// <summary>
		/// Sets the gauge component to which this appearance object is associated.
		/// </summary>
		[EditorBrowsable(EditorBrowsableState.Never)]
		public virtual void SetComponent(IGaugeComponent gaugeComponent)
		{
			// Collections call this on add, insert and replace, so an item follows whichever
			// component owns the collection last.
			this._GaugeComponent = gaugeComponent;
		}

		/// <summary>
		/// Method invoked by subclasses whenever a gauge changing property is set.
		/// </summary>
		protected virtual void Invalidate()
		{
			// Objects built with no component, such as through the parameterless constructors,
			// change silently until a component is set.
			if (this.GaugeComponent != null)
				this.GaugeComponent.Invalidate();
		}

		/// <summary>
		/// When overridden in a derived class, specifies the names of properties in the order they shoud be displayed.
		/// </summary>
		protected virtual string[] SortedPropertyNames
		{
			get
			{
				// Null leaves the designer's property order unsorted.
				return null;
			}
		}

		/// <summary>
		/// Lets the designer expand appearance objects in the property grid and serialize them as
		/// constructor calls.
		/// </summary>
		internal class GaugeAppearanceObjectTypeConverter : ExpandableObjectConverter
		{
			public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType)
			{
				if (destinationType == typeof(InstanceDescriptor))
					return true;

				return base.CanConvertTo(context, destinationType);
			}

			/// <summary>
			/// Requires a public parameterless constructor on the concrete type; without one
			/// GetConstructor returns null and the descriptor has no constructor to call.
			/// </summary>
			protected virtual InstanceDescriptor CreateInstanceDescriptor(object value)
			{
				// No argument.
				return new InstanceDescriptor(value.GetType().GetConstructor(new Type[] { }), new object[] { }, false);
			}

			public override object ConvertTo(ITypeDescriptorContext context, CultureInfo culture, object value, Type destinationType)
			{
				if (destinationType == typeof(InstanceDescriptor))
				{
					return this.CreateInstanceDescriptor(value);
				}
				return base.ConvertTo(context, culture, value, destinationType);
			}

			public override PropertyDescriptorCollection GetProperties(ITypeDescriptorContext context, object value, Attribute[] attributes)
			{
				PropertyDescriptorCollection props = base.GetProperties(context, value, attributes);

				// Do sorting if specified
				//
				GaugeAppearanceObject obj = value as GaugeAppearanceObject;
				// Sort with a null name list falls back to the default ordering, so types that do
				// not override SortedPropertyNames still work.
				if (obj != null)
					props = props.Sort(obj.SortedPropertyNames);

				return props;
			}

			public override string ToString()
			{
				return this.GetType().Name;
			}
		}
	}
}
