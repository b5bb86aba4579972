/*
 * Holds constant strings naming assemblies and a resource; the collection classes append the
 * design assembly name to an editor type name in their Editor attributes.
 */
namespace Infragistics.Win.UltraWinGauge
{
	internal class AssemblyRef
	{
		internal const string AssemblyPrefix = "Infragistics";
		private const string AssemblyVersionString = "Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb";
		public const string GaugeDesignDll = "Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb";
		public const string StringsResourceName = "Infragistics.Win.UltraWinGauge.Core.Strings";

		/// <summary>
		/// The private constructor keeps this constants-only class from being instantiated.
		/// </summary>
		private AssemblyRef()
		{
		}
	}
}
