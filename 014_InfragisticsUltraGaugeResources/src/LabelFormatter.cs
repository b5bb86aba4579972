/*
 * Replaces tokens written as <KEY> or <KEY:format> in a label string with values looked up in the
 * environment table, formatting the value with the optional format. With no environment, bracketed
 * tokens are stripped instead. After substitution, a given gauge component receives the
 * environment and text through OnRenderLabel and may replace the final text.
 */
using System;
using System.Collections;
using System.Text;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Summary description for LabelFormatter.
	/// </summary>
	internal class LabelFormatter
	{
		/// <summary>
		/// Private so the class is used only through its static method.
		/// </summary>
		private LabelFormatter()
		{
		}

		public static string ReplaceKeywords( IGaugeComponent gaugeComponent, Hashtable environment, string str )
		{
			int start, end;

			if ( environment == null )
			{
				// Removes the first '<'...'>' span each pass, so "a<b>c" gives "ac"; a '>' before
				// the first '<' stops the loop, leaving "x>y<z>" unchanged.
				while ( str != null )
				{
					start = str.IndexOf( '<' );
					end = str.IndexOf( '>' );
					if ( start == -1 || end <= start )
						break;
					else
						str = str.Remove( start, end - start + 1 );
				}
				return str;
			}

			// str can be null
			int index = 0;
			int formatOffset = 0;
			string keyWord;
			string format;
			bool valid = false;
			string origStr = str;
			int end1 = 0;
			StringBuilder sb;
			int start2;
			int occurences = 0;

			// Scanning reads str while replacements go to origStr, so positions in str stay valid;
			// index becomes -1 when no '<' or closing '>' remains, which ends the loop.
			while ( str != null && ( index < str.Length - 1 && index > -1 ) )
			{
				sb = new StringBuilder();
				keyWord = "";
				format = "";
				valid = false;
				index = str.IndexOf( '<', index );
				if ( index > -1 )
				{
					end1 = str.IndexOf( '>', index + 1 );
					start2 = str.IndexOf( '<', index + 1 );
					// A second '<' before the closing '>' moves the start to it, so "<<A>" yields
					// keyword A.
					while ( start2 > -1 && start2 < end1 )
					{
						index = start2;
						start2 = str.IndexOf( '<', index + 1 );
						end1 = str.IndexOf( '>', index + 1 );
					}
					formatOffset = str.IndexOf( ':', index + 1 );
					// A colon found after the closing '>' belongs to later text, so the token has
					// no format.
					if ( end1 < formatOffset )
						formatOffset = -1;

					if ( formatOffset > -1 )
					{
						keyWord = str.Substring( index + 1, formatOffset - index - 1 );
						index = formatOffset;
						sb.Append( '<' );
						sb.Append( keyWord );
						formatOffset = str.IndexOf( '>', index + 1 );
						if ( formatOffset > -1 )
						{
							format = str.Substring( index + 1, formatOffset - index - 1 );
							sb.Append( ':' );
							sb.Append( format );
							sb.Append( '>' );
							valid = true;
						}
						else
							format = "";
					}
					else
					{
						formatOffset = str.IndexOf( '>', index + 1 );
						if ( formatOffset > -1 )
						{
							keyWord = str.Substring( index + 1, formatOffset - index - 1 );
							sb.Append( '<' );
							sb.Append( keyWord );
							sb.Append( '>' );
							valid = true;
						}
						else
							keyWord = "";
					}
					index = formatOffset;
				}

				if ( valid && keyWord.Length > 0 )
				{
					// The lookup uses the trimmed keyword but the replaced text keeps the spaces,
					// so "< A >" finds key A and replaces "< A >".
					keyWord = keyWord.Trim();
					format = format.Trim();
					object value = environment[ keyWord ];
					environment[ "RENDER_KEYWORD" ] = keyWord;
					environment[ "RENDER_FORMAT" ] = format;

					string lowerCaseFormat = format.ToLower();
					// A format containing 'd' or 'x' truncates float and double values to int so
					// integer specifiers apply; 3.7 with "D2" gives "03".
					if ( lowerCaseFormat.IndexOf( 'd' ) > -1 || lowerCaseFormat.IndexOf( 'x' ) > -1 )
						if ( value is float || value is double )
							value = (int) Math.Truncate( Convert.ToDouble( value ) );

					if ( value != null )
					{
						string replace = sb.ToString();
						// With a format, only the listed types are substituted, and string and
						// TimeSpan ignore the format; Replace swaps every repeat of the token at
						// once.
						if ( format.Length > 0 )
						{
							if ( value is string )
							{
								origStr = origStr.Replace( replace, ( (string) value ).ToString() );
								occurences++;
							}
							else if ( value is int )
							{
								origStr = origStr.Replace( replace, ( (int) value ).ToString( format ) );
								occurences++;
							}
							else if ( value is float )
							{
								origStr = origStr.Replace( replace, ( (float) value ).ToString( format ) );
								occurences++;
							}
							else if ( value is double )
							{
								// Replace all occurences with the Gauge value
								origStr = origStr.Replace( replace, ( (double) value ).ToString( format ) );
								occurences++;
							}
							else if ( value is DateTime )
							{
								DateTime date = (DateTime) value;
								// An invalid date format falls back to the default date text.
								try
								{
									origStr = origStr.Replace( replace, date.ToString( format ) );
								}
								catch ( FormatException )
								{
									origStr = origStr.Replace( replace, date.ToString() );
								}
								occurences++;
							}
							else if ( value is TimeSpan )
							{
								origStr = origStr.Replace( replace, ( (TimeSpan) value ).ToString() );
								occurences++;
							}
							else if ( value is long )
							{
								origStr = origStr.Replace( replace, ( (long) value ).ToString( format ) );
								occurences++;
							}
							else if ( value is short )
							{
								origStr = origStr.Replace( replace, ( (short) value ).ToString( format ) );
								occurences++;
							}
						}
						else
						{
							origStr = origStr.Replace( replace, value.ToString() );
							occurences++;
						}
					}
				}
			}

			// The event fires even when no token was replaced.
			if ( gaugeComponent != null )
			{
				RenderLabelEventArgs e = new RenderLabelEventArgs( environment, origStr );
				gaugeComponent.OnRenderLabel( e );
				origStr = e.Text;
			}
			return origStr;
		}
	}
}
