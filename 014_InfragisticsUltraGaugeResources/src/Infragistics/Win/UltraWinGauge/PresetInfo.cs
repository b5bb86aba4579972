using System;
using System.IO;
using System.Xml;
using Infragistics.UltraGauge.Resources.Serialization;


namespace Infragistics.Win.UltraWinGauge
{
	#region PresetInfo

    /// <summary>
    /// Information about a loaded preset.
    /// </summary>
    /// <remarks>
    /// <para class="body">
    /// The PresetInfo class provides a way to obtain summary information about a previously loaded preset. You can specify a file path or a stream
    /// to the LoadFromXml() method, and the PresetInfo class will open it for you, scan it for file information, and create a PresetInfo object
    /// to hold the information. The PresetInfo object allows you to determine the name, description, and type of preset. This allows you to show
    /// a list of presets that the user can select from, and present the corresponding description and type.
    /// </para>
    /// </remarks>
    public class PresetInfo
	{
		private FileInfo fileInfo;
		private string name = string.Empty;
		private string description = string.Empty;
		private PresetType presetType = PresetType.All;

        /// <summary>
        /// Creates a new PresetInfo instance.
        /// </summary>
        /// <param name="fileInfo">The FileInfo instance associated with the preset file.</param>
        /// <param name="name">The name for this preset.</param>
        /// <param name="description">The description for this preset.</param>
        /// <param name="presetType">The preset type of this preset.</param>
        public PresetInfo(FileInfo fileInfo, string name, string description, PresetType presetType) 
		{
			this.fileInfo = fileInfo;
			this.name = name;
			this.description = description;
			this.presetType = presetType;
		}

        /// <summary>
        /// Loads preset information from specified stream.
        /// </summary>
        /// <param name="stream">Stream to load preset information from.</param>
        public static PresetInfo LoadFromXml(Stream stream, object target)
		{
			return LoadFromXmlStreamOrReader( stream, target );
		}

		/// <summary>
		/// Shared by the Stream and TextReader overloads, so reader is typed as object and passed
		/// unchanged to the Serializer. A null result means the Serializer could not produce a
		/// document. Otherwise the result is a PresetInfo that may still hold only the defaults:
		/// empty name and description, and PresetType.All.
		/// </summary>
		private	static PresetInfo LoadFromXmlStreamOrReader(object reader, object target)
		{
			PresetInfo presetInfo = null;
			try
			{
				// Created before parsing so that a document with no comment, or a comment with no
				// PresetInfo element, still returns an object holding the defaults rather than
				// null.
				presetInfo = new PresetInfo(null, string.Empty, string.Empty, PresetType.All);

				Serializer serializer = new Serializer( target );

				// load document from specified string or stream. we may have a uenxpected format so don't assume success!
				XmlDocument document = serializer.GetDocumentFromStream( reader );
				// Callers get null here, not a default object. The FileInfo overload then leaves
				// its result null as well.
				if (document == null)
					return null;

				// be nice and rewind stream as we may be dealing with a reusable stream.
				Stream stream = reader as Stream;
				// Only a Stream can be rewound. A TextReader is left at wherever the Serializer
				// stopped reading, so a caller who reuses it must reopen it.
				if ( stream != null )
					stream.Seek(0, SeekOrigin.Begin);

				// look for comment node.
				XmlNode commentNode = document.FirstChild;
				while (commentNode != null) 
				{
					if ( commentNode.NodeType == XmlNodeType.Comment )
						break;

					commentNode = commentNode.NextSibling;
				}
				
				// found one, expect serialized PresetInfo class.
				if ( commentNode != null && commentNode.NodeType == XmlNodeType.Comment )
				{
                    // The comment text is parsed as an XML fragment of element type, so it must be
                    // well-formed markup. Text that is not XML ends in the XmlException handler
                    // below, which returns the defaults built so far.
                    System.Xml.XmlTextReader xmlTextReader = new XmlTextReader( commentNode.InnerText.Trim(), System.Xml.XmlNodeType.Element, null );
					XmlDocument xmlDocument = new XmlDocument();
					xmlDocument.Load( xmlTextReader );

					XmlNode presetInfoNode = xmlDocument.DocumentElement;
					// The element name is compared case-insensitively, so "presetinfo" is accepted
					// as well. Any other root element leaves every field at its default.
					if ( presetInfoNode != null && String.Compare(presetInfoNode.Name, "PresetInfo", true) == 0 )
					{
						XmlAttribute attribute;

						// PresetType
						attribute = presetInfoNode.Attributes["PresetType"];
						// An empty attribute keeps the default All. Parsing ignores case, but an
						// unknown name makes Enum.Parse throw ArgumentException, which this method
						// does not catch.
						if ( attribute != null && attribute.Value != null && attribute.Value.Length > 0 )
							presetInfo.presetType = (PresetType) Enum.Parse( typeof(PresetType), attribute.Value, true);

                        // PresetDescription
						attribute = presetInfoNode.Attributes["PresetDescription"];
						if ( attribute != null && attribute.Value != null && attribute.Value.Length > 0 )
							presetInfo.description = attribute.Value;

                        // PresetName
						attribute = presetInfoNode.Attributes["PresetName"];
						if ( attribute != null && attribute.Value != null && attribute.Value.Length > 0 )
							presetInfo.name = attribute.Value;
					}
				}
			}			
			catch( XmlException )
			{
			}

			// An XmlException leaves presetInfo holding whatever fields were read before the
			// failure.
			return presetInfo;
		}

        /// <summary>
        /// Loads preset information from specified stream reader.
        /// </summary>
        /// <param name="stream">Stream reader to load preset information from.</param>
        public static PresetInfo LoadFromXml(TextReader stream, object target)
		{
			return LoadFromXmlStreamOrReader( stream, target );
		}
       
        /// <summary>
        /// Loads preset information from specified file path.
        /// </summary>
        /// <param name="fileInfo">FileInfo object associated with the preset's file.</param>
        public static PresetInfo LoadFromXml(FileInfo fileInfo, object target)
		{
			// A missing file returns null without trying to open it.
			if ( fileInfo == null || !fileInfo.Exists )
				return null;

			PresetInfo presetInfo = null;
			Stream streamReader = null;

			try 
			{
				streamReader = fileInfo.OpenRead();
				// The FileInfo is attached only after loading, so it is never set on a result read
				// from a bare Stream or TextReader.
				presetInfo = LoadFromXmlStreamOrReader( streamReader, target );

				// if successful, set the file path and name on the object.
				if ( presetInfo != null )
				{
					presetInfo.fileInfo = fileInfo;
					// If the comment gives no PresetName, the file name (with its extension) is
					// used instead, so a file-based preset always has a name to list.
					if ( presetInfo.name == null || presetInfo.name.Length == 0 )
						presetInfo.name = fileInfo.Name;
				}
			}
			catch( FileLoadException )
			{
				presetInfo = null;
			}
			finally
			{
				// The stream is opened by this method, so it is closed here on every path,
				// including when an exception is propagating.
				if ( streamReader != null )
				{
					streamReader.Close();
					streamReader = null;
				}
			}

			return presetInfo;
		}

        /// <summary>
        /// Gets the FileInfo instance associated with a preset file.
        /// </summary>
        public FileInfo FileInfo
		{
			get { return fileInfo; }
		}
		
        /// <summary>
        /// Gets the description for the preset.
        /// </summary>
        public string Description
		{
			get { return description; }
		}
		
        /// <summary>
        /// Gets the name of the preset.
        /// </summary>
        public string Name
		{
			get { return name; }
		}

        /// <summary>
        /// Gets the PresetType of the preset.
        /// </summary>
        public PresetType PresetType
		{
			get { return presetType; }
		}
	}

    #endregion //PresetInfo

    #region PresetType Enumeration
    /// <summary>
    /// <see cref="PresetType"/> is an enumeration used to specify the category of items associated with a particular preset.
    /// </summary>
    /// <seealso cref="PresetInfo"/>
    [Flags]
    public enum PresetType
    {
        /// <summary>
        /// Indicates appearance-related configuration information about an instance of UltraWinGauge such as the Frame and Gauge instances, which control how much space each KnownGauge takes, the FaceStyle, the InteriorColor for the Gauge, DialShape, etc.
        /// </summary>
        Appearance = 0x01,	
        /// <summary>
        /// Indicates behavior-related configuration information about an instance of UltraWinGauge such as the various Tick instances, which control the placement and presentation of tickmarks, labels and ranges.
        /// </summary>
        Behavior = 0x02,
        /// <summary>
        /// Indicates all available preset types.
        /// </summary>
        All = -1
    }
    #endregion //PresetType Enumeration
	
    #region Support Attributes

    /// <summary>
    /// <see cref="PersistenceMode"/> enumeration specifies how a property is serialized to a preset.
    /// </summary>
    /// <seealso cref="PersistenceModeAttribute"/>
    /// <seealso cref="ISupportPresetSerialization"/>
    /// <seealso cref="Infragistics.Win.UltraWinGauge.UltraGauge.SavePreset(string,string,string,Infragistics.Win.UltraWinGauge.PresetType)"/>
    public enum PersistenceMode
    {
        /// <summary>
        /// Serialize complex property as an attribute of the corresonding XmlElement object. This mode is no longer supported and 
        /// attempting to use it will cause serialized preset to get the same output as produced by InnerDefaultProperty.
        /// </summary>
        Attribute = 0,
        /// <summary>
        /// Forces all properties of a complex objects to be serialized regardless of whether they are set or not and
        /// regardless of whether they should be defaulted by parent collection's DefaultXXX property. This should be used with
        /// a lot of discretion and for debugging purposes only as it can easily lead to object state inconsistency.
        /// </summary>
        EncodedInnerDefaultProperty = 3,
        /// <summary>
        /// Treat the corresonding complex property as an inner property: allow serializer to query object for modified
        /// properties. If property's default is defined using a corresponding collection's DefaultSomeProperty property,
        /// serialize the value only if it differs from its parent collection's default.
        /// </summary>
        InnerDefaultProperty = 2,
        /// <summary>
        /// Treat the corresonding complex property as an inner property: allow serializer to query object for modified
        /// properties regardless of whether the property should be defaulted by parent collection's DefaultXXX property.
        /// This effectively treats modified property as if it was not defaulted by a collection's DefaultSomeProperty
        /// property.
        /// </summary>
        InnerProperty = 1
    }

    /// <summary>
    /// Interface indicating that an object provides preset filter settings through a filter document.
    /// </summary>
    public interface ISupportPresetSerialization
    {
        /// <summary>
        /// Returns a preset filter document associated with UltraGauge component.
        /// </summary>
        XmlDocument FilterDocument { get; }
    }
	#endregion //Support Attributes
}
