namespace Infragistics.UltraGauge.Resources 
{
	using System;
	using System.Drawing;
	using System.ComponentModel;
	using System.Drawing.Design;
	using Infragistics.Win.UltraWinGauge;
	using System.Drawing.Drawing2D;
	
	///<summary>
	///Defines the gauge range.
	///</summary>
	///<remarks>
	///<p class="body">
	///The range is shaded to the background. The range focuses the users attention to a 
	///specific part of the gauge. The range is associated with a particular <see cref="Axis"/>,
	///and the <see cref="StartValue"/> and <see cref="EndValue"/> determine over which part of
	///the axis the range encompasses.
	///</p>
	///</remarks>
	public abstract class GaugeRange : GaugeCollectionObject, IHaveAxis
	{
		private GaugeScale _Scale;
		private object _StartValue;
		private object _EndValue;
		private StrokeElement _StrokeElement;

		private bool _Visible = true;
		private BrushElementCollection _BrushElements = new BrushElementCollection();

		///<summary>
		///Initializes a new <see cref="GaugeRange"/>.
		///</summary>
		///<param name="gaugeComponent">An <see cref="IGaugeComponent"/> provider.</param>
		public GaugeRange(IGaugeComponent gaugeComponent) : base(gaugeComponent)
		{
			this.StrokeElement = new StrokeElement(gaugeComponent);
		}
		///<summary>
		///Gets the <see cref="GaugeScale"/> associated with this instance. The user cannot set this.
		///</summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[Browsable(false)]
		public virtual GaugeScale Scale { get { return this._Scale; } }
		internal void SetScale(GaugeScale scale) 
		{
			// Internal so that only the owning code can attach a scale; the public Scale property
			// has no setter.
			this._Scale = scale;
		}

		Axis IHaveAxis.GetAxis() 
		{
			// With no scale there is no axis, and callers such as the response tick skip their
			// work.
			if (this.Scale == null) { return null; }
			return this.Scale.Axis;
		}

		///<summary>
		///Gets or sets the <see cref="Axis"/> value where the section starts.
		///</summary>
		///<value>An object which can be represented as a double, unit, or color.</value>
		///<remarks>
		///<p class="note">
		///Note: Although dates and string values are not valid {See <see cref="ScalarValueConverter"/>}, 
		///if the value type is DateTime, it is assumed that you mean seconds from 
		///DateTime.MinValue. String values can be assigned like so: <c>&apos;-1&apos;</c>, 
		///and can be used in instances where you wish to hide a portion of an otherwise continuous 
		///<see cref="Axis"/> by specifying a <see cref="StartValue"/> before the minimum, and an 
		///<see cref="EndValue"/> before the maximum value.
		///</p>
		///</remarks>
		[TypeConverter(typeof(ScalarValueConverter)) ]
		[Editor(@"Infragistics.UltraGauge.Resources.Editor.ScalarValueEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
		[LocalizedDescription("SR_GaugeRange_StartValue")]
		public virtual object StartValue
		{
			get { return this._StartValue; }
			set 
			{ 
				this._StartValue = value;
				// Setting StartValue triggers a redraw, while setting EndValue below does not.
				this.Invalidate();
			}
		}
		///<summary>
		///Gets or sets the <see cref="Axis"/> value where the section ends.
		///</summary>
		///<value>An object which can be represented as a double, unit, or color.</value>
		/// <remarks>
		///<p class="note">
		///Note: Although dates and string values are not valid {See <see cref="ScalarValueConverter"/>}, 
		///if the value type is DateTime, it is assumed that you mean seconds from 
		///DateTime.MinValue. String values can be assigned like so: <c>&apos;-1&apos;</c>, 
		///and can be used in instances where you wish to hide a portion of an otherwise continuous 
		///<see cref="Axis"/> by specifying a <see cref="StartValue"/> before the minimum, and an 
		///<see cref="EndValue"/> before the maximum value.
		///</p>
		///</remarks>
		[Editor(@"Infragistics.UltraGauge.Resources.Editor.ScalarValueEditor, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb", typeof(System.Drawing.Design.UITypeEditor))]
		[TypeConverter(typeof(ScalarValueConverter))]
		[LocalizedDescription("SR_GaugeRange_EndValue")]
		public virtual object EndValue
		{
			get { return this._EndValue; }
			set 
			{ 
				// No Invalidate here, so a change shows only after another redraw.
				this._EndValue = value;
			}
		}
		///<summary>
		///Gets or sets the visibility of the range.
		///</summary>
		[LocalizedDescription("SR_GaugeRange_Visible")]
		[DefaultValue(true)]
		public virtual bool Visible
		{
			get { return this._Visible; }
			set { this._Visible = value; }
		}
		/// <summary>
		/// Gets or sets the <see cref="BrushElement"/> instance which controls the main fill.
		/// </summary>
		/// <remarks>
		/// <p class="note">
		/// Although the user can set this property, this property wraps the <see cref="BrushElements"/> collection.
		/// </p>
		/// </remarks>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[LocalizedDescription("SR_GaugeRange_BrushElement")]
		public virtual BrushElement BrushElement
		{
			get 
			{
				if (this.BrushElements != null && this.BrushElements.Count > 0)
				{
					return this.BrushElements[0];
				}

				return null;
			}
			set
			{
				// A null value is added as an entry, so the getter then returns null while Count
				// is 1.
				this.BrushElements.Clear();
				this.BrushElements.Add(value);
			}

		}

		/// <summary>
		/// The <see cref="BrushElement"/> instances are layered according to the order in which they are added to the collection.
		/// </summary>
		/// <seealso cref="BrushElement"/>
		/// <seealso cref="BrushElementCollection"/>
		[Browsable(false)] 
		[EditorBrowsable(EditorBrowsableState.Never)]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		
		public BrushElementCollection BrushElements { get { return this._BrushElements; } }
		///<summary>
		///Gets or sets the <see cref="StrokeElement"/>.
		///</summary>
		[LocalizedDescription("SR_GaugeRange_StrokeElement")]
		[PersistenceMode(PersistenceMode.InnerProperty)]
		public virtual StrokeElement StrokeElement
		{
			get { return this._StrokeElement; }
			set 
			{ 
				this._StrokeElement = value;
				// Unlike the marker and scale setters, the range redraws when its stroke changes.
				this.Invalidate();
			}
		}
		///<summary>
		///Prepares the range to be rendered in the scene graph. All subclasses of the <see cref="GaugeRange"/> must override this method.
		///</summary>
		///<param name="scene">The scene collection in which to render.</param>
		///<param name="gaugeBounds">The total bounds in which the <see cref="Gauge"/> spans.</param>
		public abstract void FillSceneGraph(PrimitiveCollection scene, Rectangle gaugeBounds);
	}
}
