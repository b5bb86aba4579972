using System;

using Infragistics.Shared;
using Infragistics.Win;
using Infragistics.Win.UltraWinGauge;
using System.Drawing.Design;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGauge
{
    /// <summary>
    /// Internally used attribute that is applied to UltraGauge class. It lists the products the component
    /// is licensed with.
    /// </summary>
    [AttributeUsage(AttributeTargets.Class)]
    internal sealed class UltraLicenseAttribute : UltraLicenseBaseAttribute
	{
		internal UltraLicenseAttribute( string componentName )
			:
			base(componentName)
		{}

		/// <summary>
		/// This array is filled once by the static constructor and shared by every use of the
		/// attribute.
		/// </summary>
		private static readonly UltraProductInfoBase[] products;

		static UltraLicenseAttribute( )//specify all possible products based on platform compilation and frameworks
		{
			// The version is fixed at 7.1 here, not read from the assembly, so these product
			// entries always carry major 7 and minor 1.
			Version ver = new Version("7.1.20071.40");

			// Major and minor are narrowed to byte. Values above 255 would wrap.
			byte major = (byte)ver.Major;
			byte minor = (byte)ver.Minor;

			// calculate version offset value that is used as a part serial number
			int offsetFromAppStudio = minor + major * 3 - 19;
			// The "00" format pads to two digits, so 3 becomes "03" and each code below becomes,
			// for example, "9103".
			string versionOffset = offsetFromAppStudio.ToString("00");	

			UltraProductInfoBase[] tmpProducts = new UltraProductInfoBase[] 
			{
				new UltraProductInfo("NetAdvantage Enterprise"				, @"Infragistics\NetAdvantage\CLR1x", "91" + versionOffset, new Guid("{59498524-BF64-427E-AD92-D00FEBB0BD9B}"), true, ProductType.Platform, major, minor), // CLR1x Framework Platform
				new UltraProductInfo("NetAdvantage Enterprise"				, @"Infragistics\NetAdvantage\CLR2x", "91" + versionOffset, new Guid("{B61E6CFB-CDE6-4E42-9164-0FBCBAA8A7A9}"), true, ProductType.Platform, major, minor), // CLR2x Framework Platform

				new UltraProductInfo("NetAdvantage for .Net Platform"		, @"Infragistics\NetAdvantage\Net\CLR1x", "92" + versionOffset, new Guid("{89F69E68-BB6E-443A-83B8-F156E92DE48E}"), true, ProductType.Platform, major, minor), // CLR1x Framework Platform
				new UltraProductInfo("NetAdvantage for .Net Platform"		, @"Infragistics\NetAdvantage\Net\CLR2x", "92" + versionOffset, new Guid("{FCF31B8B-A325-4C88-9D25-889697B7902C}"), true, ProductType.Platform, major, minor), // CLR2x Framework Platform

				new UltraProductInfo("NetAdvantage for .Net (Full)"			, @"Infragistics\NetAdvantage\Net\Full\CLR1x", "93" + versionOffset, new Guid("{5DCCC87E-2C89-4F10-941F-C8A793C9E39E}"), true, ProductType.Platform, major, minor), // CLR1x Framework Platform
				new UltraProductInfo("NetAdvantage for .Net (Full)"			, @"Infragistics\NetAdvantage\Net\Full\CLR2x", "93" + versionOffset, new Guid("{65FF9BF3-D092-44AE-8DF9-7538186926DD}"), true, ProductType.Platform, major, minor), // CLR2x Framework Platform

				new UltraProductInfo("NetAdvantage For Win Forms"			, @"Infragistics\NetAdvantage\Net\Full\WinForms\CLR1x", "95" + versionOffset, new Guid("{CD8A95E0-052F-4F76-B81C-2B70C5B8FAF9}"), true, ProductType.Framework,   major, minor), // CLR1x Framework Env - WinForms
				new UltraProductInfo("NetAdvantage For Win Forms"			, @"Infragistics\NetAdvantage\Net\Full\WinForms\CLR2x", "95" + versionOffset, new Guid("{EC1C0DCF-1A52-4AE9-9CDC-CB3A9501AFDD}"), true, ProductType.Framework,   major, minor)  // CLR2x Framework Env - WinForms
			};

			// The array is built in a local variable and assigned in one step, so the static field
			// is never seen partly filled.
			products = tmpProducts;
		}

		public override UltraProductInfoBase[] GetLicensedWithProducts()
		{
			// The same shared array instance is returned on every call.
			return products;
		}

	}
}
