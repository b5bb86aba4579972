#region Using directives

using System;
using System.Collections;
using System.Drawing.Drawing2D;
using System.Resources;
using System.Windows.Forms;
using Infragistics.Win;

#endregion Using directives

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Set difference that keeps order and duplicates. The result is always object[], whatever the
	/// source element type.
	/// </summary>
	internal class ArrayUtil
	{
		/// <summary>
		/// Excludes the values in the source array that appear in the exclusions array from the result.
		/// exclusions array could be null in which case the sourceArray itself will be returned
		/// </summary>
		public static Array Exclude( Array sourceArray, Array exclusions )
		{
			if ( null == sourceArray )
				return null;

			ArrayList ret = new ArrayList();

			ArrayList arrayList = null == exclusions ? null : new ArrayList( exclusions );
			
			foreach( object val in sourceArray )
				if ( null == arrayList || ! arrayList.Contains( val ) )
					ret.Add( val );

			return ret.ToArray( typeof( Object ) );
		}

	}
}
