using System;

namespace Infragistics.Win.UltraWinGauge
{
	/// <summary>
	/// TagPrefixAttribute Class
	/// </summary>
	/// <remarks>
	/// <seealso cref="NamespaceName"/>
	/// <seealso cref="TagPrefix"/>
	/// </remarks>
	[AttributeUsage(AttributeTargets.Assembly, AllowMultiple=true)]
	internal sealed class TagPrefixAttribute : Attribute
	{
		private string _NamespaceName;  // The namespace that this TagPrefix is valid for
		private string _TagPrefix;      // In markup/at design time, the TagPrefix that should be used for the specified namespace

        /// <summary>
		/// Class constructor.
		/// </summary>
		/// <param name="namespaceName">The namespace in which this prefix is valid.</param>
		/// <param name="tagPrefix">The tag prefix.</param>
		public TagPrefixAttribute(string namespaceName, string tagPrefix)
		{
			// Null and empty strings are both rejected. The exception message is the parameter
			// name.
			if ((namespaceName == null) || (namespaceName.Length == 0))
				throw new ArgumentException("namespaceName");

			if ((tagPrefix == null) || (tagPrefix.Length == 0))
				throw new ArgumentException("tagPrefix"); 

			// Both values are fixed at construction and have no setters, so the attribute is
			// immutable.
			_NamespaceName  = namespaceName;
			_TagPrefix      = tagPrefix;
		}

		/// <summary>
		/// Returns the registered namespace name.
		/// </summary>
		public string NamespaceName { get { return _NamespaceName; } }

		/// <summary>
		/// Returns the registered tag prefix.
		/// </summary>
		public string TagPrefix { get { return _TagPrefix; } }
	}
}
