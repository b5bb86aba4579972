using System;
using System.Collections;
using System.ComponentModel;
using System.Globalization;
using System.IO;
using System.Xml;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources.Serialization
{
	/// <summary>
	/// Saves and loads gauge presets: XML files holding the public settings of a gauge control
	/// (its gauges, scales, markers, brushes and so on), preceded by a comment with the
	/// PresetInfo (name, description, type).
	/// </summary>
	/// <remarks>
	/// Each property becomes an element named after it. Simple values are written with their
	/// TypeConverter in the invariant culture; objects and collection items get a Type
	/// attribute and their own properties inside. The target's FilterDocument (the
	/// UltraGaugePresetMask.xml resource) names the properties of the control itself that a
	/// preset holds, and the Behavior properties; all others are Appearance.
	/// </remarks>
	internal class Serializer
	{
		private readonly object _Target;
		private PresetType _PresetType = PresetType.All;
		private Hashtable _RootProperties;
		private Hashtable _BehaviorProperties = new Hashtable();

		/// <summary>
		/// Creates a serializer for the given gauge control (or any object holding gauge settings).
		/// </summary>
		public Serializer(object target)
		{
			this._Target = target;

			ISupportPresetSerialization support = target as ISupportPresetSerialization;
			XmlDocument mask = support != null ? support.FilterDocument : null;
			if (mask != null)
			{
				this._RootProperties = new Hashtable();
				foreach (XmlElement e in mask.SelectNodes("/UltraGaugePresetMask/Root/Property"))
					this._RootProperties[e.GetAttribute("Name")] = e;
				foreach (XmlElement e in mask.SelectNodes("/UltraGaugePresetMask/Behavior/Property"))
					this._BehaviorProperties[e.GetAttribute("Name")] = e;
			}
		}

		/// <summary>
		/// Reads an XML document from a Stream or a TextReader; returns null when the content is
		/// not XML or the source is of another kind.
		/// </summary>
		public XmlDocument GetDocumentFromStream(object reader)
		{
			XmlDocument document = new XmlDocument();
			try
			{
				if (reader is Stream)
					document.Load((Stream)reader);
				else if (reader is TextReader)
					document.Load((TextReader)reader);
				else
					return null;
			}
			catch (XmlException)
			{
				return null;
			}
			return document;
		}

		#region SavePreset / LoadPreset

		public static void SavePreset(object target, string filePath, string name, string description, PresetType presetType)
		{
			using (StreamWriter writer = new StreamWriter(filePath))
				SavePreset(target, writer, name, description, presetType);
		}

		public static void SavePreset(object target, Stream stream, string name, string description, PresetType presetType)
		{
			StreamWriter writer = new StreamWriter(stream);
			SavePreset(target, writer, name, description, presetType);
			// The stream stays open for the caller.
			writer.Flush();
		}

		public static void SavePreset(object target, TextWriter writer, string name, string description, PresetType presetType)
		{
			Serializer serializer = new Serializer(target);
			serializer._PresetType = presetType;

			XmlWriterSettings settings = new XmlWriterSettings();
			settings.Indent = true;
			settings.CloseOutput = false;
			using (XmlWriter xml = XmlWriter.Create(writer, settings))
			{
				xml.WriteStartDocument();
				// PresetInfo reads this comment back as an element.
				XmlDocument info = new XmlDocument();
				XmlElement presetInfo = info.CreateElement("PresetInfo");
				presetInfo.SetAttribute("PresetName", name);
				presetInfo.SetAttribute("PresetDescription", description);
				presetInfo.SetAttribute("PresetType", presetType.ToString());
				xml.WriteComment(presetInfo.OuterXml);

				xml.WriteStartElement("Preset");
				xml.WriteAttributeString("PresetType", presetType.ToString());
				serializer.WriteProperties(xml, target, true);
				xml.WriteEndElement();
				xml.WriteEndDocument();
			}
			writer.Flush();
		}

		public static void LoadPreset(object target, string filePath, bool reset)
		{
			using (StreamReader reader = new StreamReader(filePath))
				LoadPreset(target, reader, reset);
		}

		public static void LoadPreset(object target, Stream stream, bool reset)
		{
			LoadPreset(target, new StreamReader(stream), reset);
		}

		/// <summary>
		/// Applies a preset to the target. With reset, the properties of the preset's type that
		/// the preset does not hold go back to their default values.
		/// </summary>
		public static void LoadPreset(object target, TextReader reader, bool reset)
		{
			Serializer serializer = new Serializer(target);
			XmlDocument document = serializer.GetDocumentFromStream(reader);
			if (document == null || document.DocumentElement == null)
				throw new ArgumentException("The preset is not an XML document.");

			XmlElement root = document.DocumentElement;
			if (root.HasAttribute("PresetType"))
				serializer._PresetType = (PresetType)Enum.Parse(typeof(PresetType), root.GetAttribute("PresetType"), true);
			serializer.ReadProperties(root, target, true, reset);
		}

		#endregion SavePreset / LoadPreset

		#region Writing

		/// <summary>
		/// The properties of an object that a preset holds: not hidden from serialization, on the
		/// root only those the mask names.
		/// </summary>
		private ArrayList GetProperties(object obj, bool isRoot)
		{
			ArrayList result = new ArrayList();
			foreach (PropertyDescriptor p in TypeDescriptor.GetProperties(obj))
			{
				if (p.SerializationVisibility == DesignerSerializationVisibility.Hidden)
					continue;
				if (isRoot && this._RootProperties != null && !this._RootProperties.ContainsKey(p.Name))
					continue;
				// A read-only property can only be filled in place.
				if (p.IsReadOnly && p.SerializationVisibility != DesignerSerializationVisibility.Content)
					continue;
				result.Add(p);
			}
			return result;
		}

		/// <summary>
		/// Whether a plain value of this property belongs to the preset type being saved or loaded.
		/// </summary>
		private bool IsInPreset(PropertyDescriptor p)
		{
			bool behavior = this._BehaviorProperties.ContainsKey(p.Name);
			return behavior ? (this._PresetType & PresetType.Behavior) != 0 : (this._PresetType & PresetType.Appearance) != 0;
		}

		private static bool IsObject(Type type)
		{
			return typeof(GaugeAppearanceObject).IsAssignableFrom(type);
		}

		private void WriteProperties(XmlWriter xml, object obj, bool isRoot)
		{
			foreach (PropertyDescriptor p in this.GetProperties(obj, isRoot))
			{
				object value = p.GetValue(obj);
				if (value == null)
					continue;

				if (value is IList)
				{
					xml.WriteStartElement(p.Name);
					foreach (object item in (IList)value)
					{
						if (item == null)
							continue;
						xml.WriteStartElement("Item");
						xml.WriteAttributeString("Type", item.GetType().FullName);
						this.WriteProperties(xml, item, false);
						xml.WriteEndElement();
					}
					xml.WriteEndElement();
				}
				else if (IsObject(value.GetType()))
				{
					xml.WriteStartElement(p.Name);
					xml.WriteAttributeString("Type", value.GetType().FullName);
					this.WriteProperties(xml, value, false);
					xml.WriteEndElement();
				}
				else if (this.IsInPreset(p) && p.ShouldSerializeValue(obj))
				{
					// Properties typed object (marker values, range ends) keep the value's type.
					TypeConverter converter = p.PropertyType == typeof(object) ? TypeDescriptor.GetConverter(value.GetType()) : p.Converter;
					string text = ToText(converter, value);
					if (text == null)
						continue;
					xml.WriteStartElement(p.Name);
					if (p.PropertyType == typeof(object))
						xml.WriteAttributeString("Type", value.GetType().FullName);
					xml.WriteString(text);
					xml.WriteEndElement();
				}
			}
		}

		/// <summary>
		/// The value as text, or as base 64 for values such as images that convert to bytes;
		/// null when it converts to neither.
		/// </summary>
		private static string ToText(TypeConverter converter, object value)
		{
			if (converter.CanConvertFrom(typeof(byte[])) && converter.CanConvertTo(typeof(byte[])))
				return Convert.ToBase64String((byte[])converter.ConvertTo(null, CultureInfo.InvariantCulture, value, typeof(byte[])));
			if (converter.CanConvertFrom(typeof(string)))
				return converter.ConvertToInvariantString(value);
			return null;
		}

		private static object FromText(TypeConverter converter, string text)
		{
			if (converter.CanConvertFrom(typeof(byte[])) && converter.CanConvertTo(typeof(byte[])))
				return converter.ConvertFrom(null, CultureInfo.InvariantCulture, Convert.FromBase64String(text));
			return converter.ConvertFromInvariantString(text);
		}

		#endregion Writing

		#region Reading

		private static Type FindType(string name)
		{
			Type type = typeof(Serializer).Assembly.GetType(name);
			if (type == null)
				type = Type.GetType(name);
			if (type == null)
				throw new ArgumentException("Unknown type in preset: " + name);
			return type;
		}

		private static object Create(XmlElement element)
		{
			return Activator.CreateInstance(FindType(element.GetAttribute("Type")));
		}

		private void ReadProperties(XmlElement element, object obj, bool isRoot, bool reset)
		{
			foreach (PropertyDescriptor p in this.GetProperties(obj, isRoot))
			{
				XmlElement child = element[p.Name];
				object value = p.GetValue(obj);

				if (child == null)
				{
					if (reset && !p.IsReadOnly && this.IsInPreset(p) && p.CanResetValue(obj))
						p.ResetValue(obj);
					continue;
				}

				if (value is IList)
				{
					this.ReadItems(child, (IList)value, reset);
				}
				else if (child.HasAttribute("Type") && IsObject(FindType(child.GetAttribute("Type"))))
				{
					// An object of the same type is filled in place; otherwise a new one replaces it.
					if (value == null || value.GetType() != FindType(child.GetAttribute("Type")))
					{
						if (p.IsReadOnly)
							continue;
						value = Create(child);
						this.ReadProperties(child, value, false, reset);
						p.SetValue(obj, value);
					}
					else
						this.ReadProperties(child, value, false, reset);
				}
				else if (this.IsInPreset(p))
				{
					TypeConverter converter = child.HasAttribute("Type") ? TypeDescriptor.GetConverter(FindType(child.GetAttribute("Type"))) : p.Converter;
					p.SetValue(obj, FromText(converter, child.InnerText));
				}
			}
		}

		/// <summary>
		/// Matches the preset's items to the collection's by position: an item of the same type is
		/// filled in place, any other is replaced by a new one; surplus items are removed.
		/// </summary>
		private void ReadItems(XmlElement element, IList list, bool reset)
		{
			int index = 0;
			foreach (XmlNode node in element.ChildNodes)
			{
				XmlElement item = node as XmlElement;
				if (item == null || item.Name != "Item")
					continue;

				if (index < list.Count && list[index] != null && list[index].GetType() == FindType(item.GetAttribute("Type")))
				{
					this.ReadProperties(item, list[index], false, reset);
				}
				else
				{
					object value = Create(item);
					this.ReadProperties(item, value, false, reset);
					if (index < list.Count)
					{
						list.RemoveAt(index);
						list.Insert(index, value);
					}
					else
						list.Add(value);
				}
				index++;
			}
			while (list.Count > index)
				list.RemoveAt(list.Count - 1);
		}

		#endregion Reading
	}
}
