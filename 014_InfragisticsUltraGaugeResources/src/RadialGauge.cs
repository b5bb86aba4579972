using System;
using Infragistics.UltraGauge.Resources;
using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinGauge;
using System.Drawing.Drawing2D;

namespace Infragistics.UltraGauge.Resources
{
	/// <summary>
	/// Gauge object that represents a typical round gauge.
	/// </summary>
	/// <remarks>
	/// <p class="body">The RadialGauge object has a DialAppearance object as well as a collection of RadialGaugeScale objects.  The DialAppearance determines how the circular area under the scales look like, such as the shape, background, etc., while the RadialGaugeScale determines how the scales look.</p>
	/// <p class="body">Additionally each RadialGaugeScale exposes a collection of RadialGaugeTickMetrics, each of which determines how a given tick looks like.</p>
	/// </remarks>
	public class RadialGauge : Gauge
	{
		/// <summary>
		/// Constructor to create an instance of RadialGauge
		/// </summary>
		public RadialGauge()
			: this(null)
		{
		}

		/// <summary>
		/// Constructor to create an instance of RadialGauge with the associated IGaugeComponent
		/// </summary>
		public RadialGauge(IGaugeComponent gaugeComponent)
			: base(gaugeComponent)
		{
			// The dial and scales are made before SetGauge so that each scale can refer back to
			// this gauge.
			this._Dial = new DialAppearance(gaugeComponent);
			this._Scales = new RadialGaugeScaleCollection(gaugeComponent);
			Scales.SetGauge(this);
		}

		#region Clone
		/// <summary>
		/// Used to create a new copy of the radial gauge (deep copy).
		/// </summary>
		public virtual RadialGauge Clone()
		{
			RadialGauge toReturn = new RadialGauge();
			toReturn.Bounds = Bounds;
			toReturn.BoundsMeasure = BoundsMeasure;
			if (BrushElement != null)
				toReturn.BrushElement = BrushElement.OnClone() as BrushElement;
			// The dial and scales are assigned before SetComponent so that call passes the
			// component down to the new copies.
			toReturn._Dial = Dial.Clone();
			// The field is set directly because Scales has no setter.
			toReturn._Scales = Scales.Clone() as RadialGaugeScaleCollection;
			toReturn.Scales.SetGauge(toReturn);
			toReturn.SetComponent(GaugeComponent);
			toReturn.Key = Key;
			toReturn.RenderBounds = RenderBounds;
			if (StrokeElement != null)
				toReturn.StrokeElement = StrokeElement.Clone();
			toReturn.Visible = Visible;
			toReturn.CornerExtent = CornerExtent;
			return toReturn;
		}

		/// <summary>
		/// Called by the Clone method so that derived classes can implement Cloning of derived members.
		/// </summary>
		protected internal override GaugeCollectionObject OnClone()
		{
			return Clone();
		}
		#endregion // Clone

		/// <summary>
		/// Used to output the state of the element as a string.
		/// </summary>
		/// <returns></returns>
		public override string ToString()
		{
			string value = "Radial Gauge";
			if (this.Key != null && this.Key.Length > 0)
				value += ": " + this.Key;
			return value;
		}

		#region FillSceneGraph
		/// <summary>
		/// Fills the gauges scene graph with graphics paths
		/// </summary>
		/// <param name="scene">Collection which should be populated with GraphicsPath objects</param>
		public override void FillSceneGraph(PrimitiveCollection scene)
		{
			base.FillSceneGraph(scene);

			Rectangle dialBounds = GetDialBounds();

			#region Draw the Dial
			PrimitiveShape dial;
			if (Dial.Shape == DialShape.Elliptical)
			{
				// A full sweep with no inner hole is drawn as a plain ellipse; any partial sweep,
				// or a positive InnerExtent, needs a wedge.
				if (Math.Abs(Dial.EndAngle - Dial.StartAngle) >= 360 && Dial.InnerExtent <= 0)
				{
					Ellipse backgroundCircle = new Ellipse();
					backgroundCircle.Bounds = dialBounds;
					dial = backgroundCircle;
				}
				else
				{
					Wedge backgroundWedge = new Wedge();
					backgroundWedge.InnerExtent = Dial.InnerExtent;
					// 100 means the wedge reaches the outer edge of the dial bounds.
					backgroundWedge.OuterExtent = 100;
					backgroundWedge.StartAngle = Dial.StartAngle;
					backgroundWedge.EndAngle = Dial.EndAngle;
					backgroundWedge.CornerExtent = Dial.CornerExtent;
					backgroundWedge.Expansion = Dial.Expansion;
					backgroundWedge.CornerSplineTension = Dial.CornerSplineTension;
					backgroundWedge.Bounds = dialBounds;
					dial = backgroundWedge;
				}
			}
			else
			{
				Box backgroundBox = new Box();
				backgroundBox.CornerExtent = Dial.CornerExtent;
				backgroundBox.Bounds = dialBounds;
				dial = backgroundBox;
			}

			// The dial primitive shares the appearance's brush and stroke objects rather than
			// copying them.
			dial.BrushElement = Dial.BrushElement;
			dial.StrokeElement = Dial.StrokeElement;
			dial.Element = Dial;
			// The shadow is added first so it is drawn beneath the dial. GetShadowPrimitive can
			// return null for an unhandled shape.
			scene.Add(Dial.Shadow.GetShadowPrimitive(dial));
			scene.Add(dial);
			#endregion // Draw the Dial

			// Scales are drawn after the dial so they appear on top, and they all share the same
			// dial bounds.
			foreach (RadialGaugeScale scale in this.Scales)
				scale.FillSceneGraph(scene, dialBounds);

		}
		#endregion // FillSceneGraph

		#region Dial as a Bounds rectangle

		internal Rectangle GetDialBounds( )
		{
			Rectangle dialBounds;
			
			// An empty Dial.Bounds means the dial fills the whole render area.
			if ( Dial.Bounds == Rectangle.Empty )
			{
				dialBounds = RenderBounds;
			}
			else
			{
				// Convert to pixel values
				switch ( Dial.BoundsMeasure )
				{
						// The Bounds rectangle is specified as a percent
					case Measure.Percent:
						dialBounds = Geometry.ResolvePixelBounds( RenderBounds, Dial.Bounds );
						break;
					case Measure.Pixels:
					default:
						{
							// The Bounds rectangle is specified in pixels, and is the extent of the maximum Dial size.
							dialBounds = new Rectangle( RenderBounds.Left + Dial.Bounds.Left,
								RenderBounds.Top + Dial.Bounds.Top,
								Dial.Bounds.Width, Dial.Bounds.Height );
							break;
						}
				}
			}

			// Adjust this bounds rectangle if we need circular dial
			//
			if ( Dial.Circular )
			{
				// Shrinks the longer side to match the shorter one and centers it; for example
				// 200x100 becomes 100x100 with the left edge moved in by 50.
				int difference = dialBounds.Width - dialBounds.Height;
				if ( difference > 0 )
				{
					// The width is greater than the height
					dialBounds = new Rectangle( dialBounds.Left + difference / 2, dialBounds.Top, dialBounds.Width - difference, dialBounds.Height );
				}
				else
				{
					// The height is greater than the width
					dialBounds = new Rectangle( dialBounds.Left, dialBounds.Top - difference / 2, dialBounds.Width, dialBounds.Height + difference );
				}
			}

			return dialBounds;
		}
		#endregion // Dial as a Bounds rectangle

		private DialAppearance _Dial;
		/// <summary>
		/// Provides the appearance settings for the dial object, ie. background etc.
		/// </summary>
		/// <remarks>
		/// <p class="body">The RadialGauge object has a <b>DialAppearance</b> object as well as a collection of RadialGaugeScale objects.  The DialAppearance determines how the circular area under the scales look like, such as the bounds, the background, etc., while the RadialGaugeScale determines how the scales look.  You can access the DialAppearance object using the <b>Dial</b> property.</p>						
		/// </remarks>
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[LocalizedDescription( "SR_RadialGauge_Dial" )]
		public virtual DialAppearance Dial
		{
			get
			{
				return _Dial;
			}
		}

		private RadialGaugeScaleCollection _Scales;
		/// <summary>
		/// Provides access to the collection of gauge scales.
		/// </summary>
		/// <remarks>
		/// <p class="body">The RadialGauge exposes a collection of <see cref="RadialGaugeScale"/> objects which are <i>painted</i> on its dial.</p>						
		/// </remarks>		
		[DesignerSerializationVisibility( DesignerSerializationVisibility.Content )]
		[PersistenceMode( PersistenceMode.InnerProperty )]
		[LocalizedDescription( "SR_RadialGauge_Scales" )]
		public virtual RadialGaugeScaleCollection Scales
		{
			get
			{
				return this._Scales;
			}
		}

		/// <summary>
		/// Sets which IGaugeComponent this GaugeAppearanceObject is associated with
		/// </summary>
		public override void SetComponent(IGaugeComponent gaugeComponent)
		{
			base.SetComponent(gaugeComponent);

			if (this.BrushElement != null)
				this.BrushElement.SetComponent(gaugeComponent);

			Dial.SetComponent(gaugeComponent);
			Scales.SetComponent(gaugeComponent);

			if (this.StrokeElement != null)
				this.StrokeElement.SetComponent(gaugeComponent);
		}
	}
}
