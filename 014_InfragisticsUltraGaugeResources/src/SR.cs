/*
 * Looks up localized text and images from one resource table in this assembly. SR is a lazily
 * created single instance holding a ResourceManager. Each GetString overload forwards to the
 * culture-aware one, which applies formatting only when arguments are given. The two attributes
 * route property-grid descriptions and categories through SR.GetString.
 */
using System;
using System.Reflection;
using System.Resources;
using System.Drawing;
using System.Globalization;
using System.ComponentModel;
using System.Security.Permissions;

#region Attributes

namespace Infragistics.UltraGauge.Resources 
{
	[AttributeUsage(AttributeTargets.All, AllowMultiple = false, Inherited = true)]	
	internal sealed class LocalizedDescriptionAttribute: DescriptionAttribute 
	{
		/// <summary>
		/// The description is looked up only on the first read; later reads return the localized
		/// value already stored in DescriptionValue.
		/// </summary>
		private bool loaded;
		public LocalizedDescriptionAttribute(string description): base(description) { }
		public override string Description 
		{
			get 
			{
				if (!this.loaded) 
				{
					this.loaded = true;
					this.DescriptionValue = SR.GetString(base.Description);
				}
				return base.Description;
			}
		}
	}


	[AttributeUsage(AttributeTargets.All, AllowMultiple = false, Inherited = true)]
	internal sealed class LocalizedCategoryAttribute: CategoryAttribute 
	{
		public LocalizedCategoryAttribute(string category) : base(category) { }

		protected override string GetLocalizedString(string value) 
		{
			return SR.GetString(value);
		}
	}

	
	// This class is used to support localization and resource management.
	internal sealed class SR 
	{
		private static SR loader = null;
		private ResourceManager resources;

		private SR() 
		{
			string name = "Infragistics.Win.UltraWinGauge.Core.Strings";
			resources = new ResourceManager(name, this.GetType().Assembly);
		}

		private static SR GetLoader() 
		{
			// The outer check skips the lock once the loader exists. The inner check stops two
			// threads that both saw null from each building a loader.
			if (loader == null) 
			{
				Type type = typeof(SR);
				lock(type) 
				{
					if(loader == null) 
					{
						loader = new SR();
					}
				}
			}

			return loader;
		}

		public static string GetString(string name) 
		{
			return SR.GetString(null, name);
		}

		public static string GetString(string name, params object[] args) 
		{
			return SR.GetString(null, name, args);
		}

		public static string GetString(CultureInfo culture, string name) 
		{
			return SR.GetString(culture, name, null);
		}
	    
		public static string GetString(CultureInfo culture, string name, params object[] args) 
		{
			SR loader = GetLoader();
			if (loader == null) 
			{
				return null;
			}
			// A null culture makes ResourceManager use the current UI culture.
			string text = loader.resources.GetString(name, culture);
			if (args != null && args.Length > 0)
			{
				// For example, the text "{0} of {1}" with the arguments 3 and 5 gives "3 of 5".
				return string.Format(text, args);
			}
			return text;
		}

		public static Bitmap GetBitmap(string name) 
		{
			SR loader = GetLoader();
			if (loader == null) 
			{
				return null;
			}
			return (Bitmap)loader.resources.GetObject(name);
		}
	}
}
#endregion //Attributes
