using System.Drawing;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Arc primitive.
	/// </summary>
	/// <remarks>
	/// <para class="body">An Arc primitive is used to create binding interface elements by specifying a <i>start</i> and an <i>end</i> angle to create an arc.</para>
	/// <para class="body">The <b>Bounds</b>, <b>StartAngle</b>, <b>ElapsedAngle</b>, <b>InnerExtentStart</b>, <b>InnerExtentEnd</b>, <b>EndAngle</b> and <b>Element</b> properties control the <i>appearance</i> of the arc.</para>			
	/// </remarks>
	public class Arc : PrimitiveShape
	{
		private Rectangle _Bounds;
		private double _StartAngle;
		private double _EndAngle;
		private double _InnerExtentStart;
		private double _InnerExtentEnd;

		/// <summary>
		/// Used to construct a new Arc object.
		/// </summary>
		public Arc()
		{
		}

		/// <summary>
		/// Specifies the bounding rectangle of the arc.
		/// </summary>
		/// <remarks>
		/// <p class="body">The <b>Bounds</b> property specifies the bounding rectangle <i>before</i> the arc begins at the <b>StartAngle</b> and before the <b>InnerExtent</b> (<b>InnerExtentStart</b>) is factored in.</p>
		/// <p class="body">The beginning angle of the arc starts at the <b>StartAngle</b> and ends at the <b>EndAngle</b>.</p>						
		/// <p class="body">The <b>InnerExtentStart</b> specifies the thickness of the beginning of the arc (i.e. the size of the hole in the middle of the circle) and the <b>InnerExtentEnd</b> specifies, at the <b>EndAngle</b> indicates the thickness of the arc at the <b>EndAngle</b>.</p>
		/// </remarks>
		[LocalizedDescription( "SR_Arc_Bounds" )]
		public virtual Rectangle Bounds
		{
			get
			{
				return this._Bounds;
			}
			set
			{
				this._Bounds = value;
			}
		}

		/// <summary>
		/// Angle at which the arc will be begin drawn.
		/// </summary>
		/// <remarks>
		/// <p class="body">The angle at which the arc will start being drawn.</p>
		/// <p class="body">It starts at 0 along the horizontal axis.</p>			
		/// </remarks>
		[LocalizedDescription( "SR_Arc_StartAngle" )]
		public virtual double StartAngle
		{
			get
			{
				return this._StartAngle;
			}
			set
			{
				this._StartAngle = value;
			}
		}

		/// <summary>
		/// Angle at which the arc will be finished being drawn
		/// </summary>
		[LocalizedDescription( "SR_Arc_EndAngle" )]
		public virtual double EndAngle
		{
			get
			{
				return this._EndAngle;
			}
			set
			{
				this._EndAngle = value;
			}
		}

		/// <summary>
		/// Used to specify the thickness of the arc when it is at the beginning of the arc.  ie. the size of the hole in the middle of the arc
		/// </summary>				
		[LocalizedDescription( "SR_Arc_InnerExtentStart" )]
		public virtual double InnerExtentStart
		{
			get
			{
				return this._InnerExtentStart;
			}
			set
			{
				this._InnerExtentStart = value;
			}
		}

		/// <summary>
		/// Used to specify the thickness of the arc at the EndAngle
		/// </summary>				
		[LocalizedDescription( "SR_Arc_InnerExtentEnd" )]
		public virtual double InnerExtentEnd
		{
			get
			{
				return this._InnerExtentEnd;
			}
			set
			{
				this._InnerExtentEnd = value;
			}
		}

		/// <summary>
		/// Creates a new copy of the Arc object (deep copy).
		/// </summary>
		public virtual Arc Clone()
		{
			Arc toReturn = new Arc();
			toReturn.Bounds = Bounds;
			// Skipping null keeps the clone's brush collection empty instead of holding one null
			// entry.
			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;
			// Element is shared, not copied, so both arcs report the same source appearance.
			toReturn.Element = Element;
			toReturn.EndAngle = EndAngle;
			// The component is set after the brush is assigned so the new brush picks up the
			// component as well.
			toReturn.SetComponent(GaugeComponent);
			toReturn.InnerExtentEnd = InnerExtentEnd;
			toReturn.InnerExtentStart = InnerExtentStart;
			toReturn.Key = Key;
			toReturn.StartAngle = StartAngle;
			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();
			return toReturn;
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}
	}
}
