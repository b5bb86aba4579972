using System;
using System.IO;
using System.Xml;
using System.Drawing;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Windows.Forms;
using Infragistics.Shared;
using Infragistics.Win;
using System.Runtime.CompilerServices;
using Infragistics.UltraGauge.Resources;
using Infragistics.UltraGauge.Resources.Serialization;
using System.Reflection;
using System.Drawing.Imaging;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using System.Drawing.Text;
using System.Windows.Forms.Design;
using System.Windows.Forms.PropertyGridInternal;
using System.Windows.Forms.Layout;
using System.Threading;
using System.Security;

namespace Infragistics.Win.UltraWinGauge
{
    /// <summary>
    /// Renders a gauge control.
    /// </summary>
    [UltraLicense("UltraGauge")]
    [LicenseProvider(typeof(UltraLicenseProvider))]
    [ToolboxBitmap(typeof(UltraGauge)), 
    Designer("Infragistics.UltraGauge.Design.UltraWinGaugeDesigner, Infragistics.Win.UltraGauge.v7.1.Design, Version=7.1.20071.40, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb")]
    public class UltraGauge : Control, IGaugeComponent, ISupportPresetSerialization, IUltraLicensedComponent
    {
        #region Member Variables

        private GaugeCollection _Gauges;
        private GaugeEffectCollection _Effects;
        private GaugeAnnotationCollection _Annotations;
        private PrimitiveCollection _SceneGraph = new PrimitiveCollection();
        private SmoothingMode _SmoothingMode;
        private TextRenderingHint _TextRenderingHint;
        private UltraGaugeCore _GaugeCore = null;
        private XmlDocument _FilterDocument = null;
        private string _Version = null;

        private GaugePrimitiveEventHandler _PrimitiveMouseMove;
        private GaugePrimitiveEventHandler _PrimitiveMouseEnter;
        private GaugePrimitiveEventHandler _PrimitiveMouseLeave;
        private GaugePrimitiveEventHandler _PrimitiveMouseDown;
        private GaugePrimitiveEventHandler _PrimitiveMouseUp;
        private GaugePrimitiveEventHandler _PrimitiveClick;
        private GaugePrimitiveEventHandler _PrimitiveDoubleClick;
        private Primitive _DraggingPrimitive = null;

        private RenderLabelEventHandler _RenderLabel;

        // License Validation 
        private UltraLicense _License;

        #endregion Member Variables

        #region Constructor

        /// <summary>
        /// Creates a new UltraGauge object.
        /// </summary>
        public UltraGauge()
        {
			// LicenseManager.Validate may throw FileNotFoundException. In that case _License stays
			// null and construction continues, so every later use of _License must allow for null.
			try
			{
				_License = LicenseManager.Validate(typeof(UltraGauge), this) as UltraLicense;
			} 
			catch (FileNotFoundException)
			{
			}

                        // Initialize subcollections
            this._Gauges = new GaugeCollection(this);
            // The collections are created before the core engine and before any paint can run, so
            // the Gauges property is set by the time OnPaint tests it.
            this._Effects = new GaugeEffectCollection(this);
            this._Annotations = new GaugeAnnotationCollection(this);

                        // Setup control styles
            SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            // ResizeRedraw makes a resize repaint the whole control, because the gauge geometry is
            // scaled to Size on every render.
            SetStyle(ControlStyles.ResizeRedraw, true);
            // OptimizedDoubleBuffer takes effect together with AllPaintingInWmPaint, set above.
            // With both, painting happens in one buffered pass, which avoids flicker on frequent
            // needle updates.
            SetStyle(ControlStyles.OptimizedDoubleBuffer, true);

                        // Initialize core engine
            this._GaugeCore = new UltraGaugeCore(this);
        }

        #endregion Constructor
        
        #region IGaugeComponent Members
        void IGaugeComponent.Invalidate()
        {
            Invalidate();
        }

        ISite IGaugeComponent.Site
        {
            get { return Site; }
        }
        #endregion //IGaugeComponent Members
        
        #region DefaultSize
        /// <summary>
        /// Returns the size used by the control when it is added 
        /// to a form using the designer. 
        /// </summary>
        protected override Size DefaultSize
        {
            get
            {
                // The designer drops a 250 by 250 pixel square control.
                return new Size(250, 250);
            }
        }
        #endregion DefaultSize

        #region Gauges Property
        [PersistenceMode(PersistenceMode.InnerProperty),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        /// <summary>
        /// Gets the list of Gauge objects used to draw the control.
        /// </summary>
        public virtual GaugeCollection Gauges 
        {
            get
            {
                return this._Gauges;
            }
        }
        #endregion //Gauges Property

        #region Effects Property
        [PersistenceMode(PersistenceMode.InnerProperty),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        /// <summary>
        /// Gets the list of GaugeEffect objects assigned to the control.
        /// </summary>
        public virtual GaugeEffectCollection Effects
        {
            get
            {
                return this._Effects;
            }
        }
        #endregion //Effects Property

        #region Annotations Property
        [PersistenceMode(PersistenceMode.InnerProperty),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        /// <summary>
        /// Gets the list of GaugeAnnotation objects owned by the control.
        /// </summary>
        public virtual GaugeAnnotationCollection Annotations
        {
            get
            {
                return this._Annotations;
            }
        }
        #endregion //Annotations Property

        #region Onr Paint

        /// <summary>
        /// Called when a request to redraw the control is received from the framework.
        /// </summary>
        /// <param name="e">The PaintEventArgs containing the relevant event data.</param>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint (e);
            
            // No Graphics or no gauge collection means there is nothing to draw. The scene graph
            // then keeps the primitives from the previous paint.
            if ( this.Gauges == null || e.Graphics == null ) 
                return;
            
                        // Lock the scene to guard against multiple paint events trying to update it all at once
            lock (this.SceneGraph)
            {
                // The scene graph is rebuilt from scratch on every paint. Hit testing in
                // ProcessState therefore always sees the primitives of the most recent render, and
                // nothing that was drawn earlier.
                this.SceneGraph.Clear();
                // Render fills SceneGraph with the primitives it draws. Mouse handling relies on
                // this list, so hit testing only works after at least one paint.
                this.GaugeCore.Render(e.Graphics, Size, this.SceneGraph);
            }
        }

        #endregion //Onr Paint

        #region SmoothingMode Property
        /// <summary>
        /// Gets/sets the SmoothingMode for the control when drawing.
        /// </summary>
        [DefaultValue(SmoothingMode.Default)]
        public virtual SmoothingMode SmoothingMode 
        {
            get
            {
                return this._SmoothingMode;
            }
            set
            {
                this._SmoothingMode = value;
            }
        }
        #endregion //SmoothingMode Property

        #region TextRenderingHint Property
        /// <summary>
        /// Gets/sets the TextRenderingHint property for the control.
        /// </summary>
        [DefaultValue(TextRenderingHint.SystemDefault)]
        public virtual TextRenderingHint TextRenderingHint
        {
            get
            {
                return this._TextRenderingHint;
            }
            set
            {
                this._TextRenderingHint = value;
            }
        }
        #endregion //TextRenderingHint Property
        
        #region Presets
        /// <summary>
        /// Saves the display settings for the gauge to preset file.
        /// </summary>
        /// <param name="filePath">Path to a preset file.</param>
        /// <param name="name">Name of the preset.</param>
        /// <param name="description">Description of the preset.</param>
        /// <param name="presetType">Type of the preset to save.</param>
        public virtual void SavePreset(string filePath, string name, string description, PresetType presetType)
        {			
            // The three SavePreset overloads differ only in the destination. The Serializer writes
            // the content, including the PresetInfo name, description and type.
            Serializer.SavePreset(this, filePath, name, description, presetType);
        }

        /// <summary>
        /// Saves the display settings for the gauge to preset file.
        /// </summary>
        /// <param name="writer">A TextWriter instance bound to a preset file.</param>
        /// <param name="name">Name of the preset.</param>
        /// <param name="description">Description of the preset.</param>
        /// <param name="presetType">Type of the preset to save.</param>
        public virtual void SavePreset(TextWriter writer, string name, string description, PresetType presetType)
        {		
            Serializer.SavePreset(this, writer, name, description, presetType);
		}
			
        /// <summary>
        /// Saves the display settings for the gauge to preset file.
        /// </summary>
        /// <param name="stream">A Stream instance bound to a preset file.</param>
        /// <param name="name">Name of the preset.</param>
        /// <param name="description">Description of the preset.</param>
        /// <param name="presetType">Type of the preset to save.</param>
        public virtual void SavePreset(Stream stream, string name, string description, PresetType presetType)
        {
            Serializer.SavePreset(this, stream, name, description, presetType);
        }

        /// <summary>
        /// Loads preset file into memory.
        /// </summary>
        /// <param name="filePath">Path to a preset file.</param>
        public virtual void LoadPreset(string filePath, bool reset)
        {            
            // When reset is true, properties that the preset does not contain go back to their
            // defaults. When it is false, they keep their current values.
            Serializer.LoadPreset(this, filePath, reset);
        }

        /// <summary>
        /// Loads preset file contents from a stream.
        /// </summary>
        /// <param name="stream">Stream instance bound to the preset file.</param>
        public void LoadPreset(Stream stream, bool reset)
        {
            Serializer.LoadPreset(this, stream, reset);
        }

        /// <summary>
        /// Loads preset file contents from a stream reader.
        /// </summary>
        /// <param name="reader">Text reader instance bound to preset file.</param>
        /// <param name="reset">Indicates whether properties not found in preset file should be reset to their default values.</param>
        public void LoadPreset(TextReader reader, bool reset)
        {
            Serializer.LoadPreset(this, reader, reset);
        }
        #endregion Presets

        #region Image Saving

        /// <summary>
        /// Saves the currently displayed gauge(s) to an image file.
        /// </summary>
        /// <param name="filePath">File name used when saving the image.</param>
        /// <param name="imageType">The supported image file format.</param>
        /// <param name="size">Size of the output image.</param>
        public virtual void SaveTo(string filePath, ImageFormat imageType, Size size)
        {
            // File.Create overwrites an existing file. The using block disposes the stream even if
            // rendering or encoding throws.
            using(FileStream fileStream = File.Create(filePath))
            {
                this.SaveTo(fileStream, imageType, size);
                fileStream.Close();
            }
        }

        /// <summary>
        /// Saves the currently displayed gauge(s) to an image file.
        /// </summary>
        /// <param name="stream">Stream object the image is written to.</param>
        /// <param name="imageType">The supported image file format.</param>
        /// <param name="size">Size of the output image.</param>
        public virtual void SaveTo(Stream stream, ImageFormat imageType, Size size)
        {
            // Width and height must both be positive, or the Bitmap constructor throws
            // ArgumentException.
            using(Bitmap imageBmp = new Bitmap(size.Width, size.Height))
            {
                using(Graphics g = Graphics.FromImage(imageBmp))
                {
                    // A throwaway PrimitiveCollection is used so that exporting an image leaves
                    // SceneGraph untouched. Mouse hit testing keeps matching what is on screen,
                    // not the export size.
                    this.GaugeCore.Render(g, size, new PrimitiveCollection());
                    // The image is drawn at the requested size, not the control's size. For
                    // example, a 250 by 250 control saved with a size of 500 by 500 is rendered
                    // again at 500 by 500.
                    imageBmp.Save( stream, imageType );
                }
            }
        }

        #endregion //Image Saving
        
		#region Core Engine Reference
        /// <summary>
        /// Gets a reference to the core engine which does all of the rendering and primitive generation.
        /// </summary>
        private UltraGaugeCore GaugeCore 
        {
            get { return this._GaugeCore; }
        }
		#endregion //Core Engine Reference

        #region FilterDocument
		XmlDocument ISupportPresetSerialization.FilterDocument
		{
			get
			{
				// The filter document is loaded once and cached. Later calls return the same
				// instance, so changes a caller makes to it persist.
				if ( _FilterDocument != null )
					return _FilterDocument;

                using (Stream presetFilters = typeof(UltraGauge).Assembly.GetManifestResourceStream("Infragistics.Win.UltraWinGauge.UltraGaugePresetMask.xml"))
                {
                    // A missing embedded resource returns null and caches nothing, so every call
                    // tries to load it again.
                    if ( presetFilters == null )
                        return null;

                    XmlTextReader xmlTextReader = new XmlTextReader(presetFilters);
                    _FilterDocument = new XmlDocument();
                    _FilterDocument.Load(xmlTextReader);
                    xmlTextReader.Close();
                    presetFilters.Close();
                }
				return _FilterDocument;
			}
		}
        #endregion FilterDocument

        #region Version
        /// <summary>
        /// Gets the version of the UltraWinGauge.
        /// </summary>
        [Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
        public virtual string Version
        {
            get
            {
                // Nothing in this class assigns _Version, so it stays null unless it is set
                // elsewhere.
                return _Version;
            }
        }
        #endregion Version
        		
        #region SceneGraph Property
        /// <summary>
        /// Gets the collection of primitives used to render the scene.
        /// </summary>
        private PrimitiveCollection SceneGraph
        {
            get
            {
                return _SceneGraph;
            }
        }
        #endregion //SceneGraph Property

        #region MouseMove
        /// <summary>
        /// Called when the user moves the mouse over the control.
        /// </summary>
        /// <param name="e">An instance of MouseEventArgs that contains information about the input action.</param>
        protected override void OnMouseMove(MouseEventArgs e)
        {
			base.OnMouseMove(e);
            Point point = new Point(e.X,e.Y);
            // Hover state and events are updated first, and the dragged needle's value is changed
            // after that.
            this.ProcessState(point, MouseEvent.MouseMove);
            // DraggingPrimitive is set only in OnPrimitiveMouseDown, for a RadialGaugeNeedle whose
            // AllowDrag is true, and cleared on mouse up. Until then a plain move does not change
            // any value.
            if (DraggingPrimitive != null)
            {
                RadialGaugeNeedle needle = DraggingPrimitive.Element as RadialGaugeNeedle;
                if (needle != null && needle.Scale != null)
                {
                    // MapInverse turns the pointer position into a scale value. A null result
                    // means no value could be mapped, and the needle then keeps its previous
                    // value.
                    object value = needle.Scale.MapInverse(point);
                    if (value!=null)
                        needle.Value = value;
                }
            }
        }
        #endregion //MouseMove
        
        #region MouseDown
        /// <summary>
        /// Called when the user presses a mouse button while the mouse is over the control.
        /// </summary>
        /// <param name="e">An instance of MouseEventArgs that contains information about the input action.</param>
        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);

            Point point = new Point(e.X,e.Y);
            this.ProcessState(point, MouseEvent.MouseDown);            
        }
        #endregion //MouseDown

        #region MouseUp
        /// <summary>
        /// Called when the user releases a mouse button while the mouse is over the control.
        /// </summary>
        /// <param name="e">An instance of MouseEventArgs that contains information about the input action.</param>
        protected override void OnMouseUp(MouseEventArgs e)
        {
            base.OnMouseUp(e);

            Point point = new Point(e.X,e.Y);
            this.ProcessState(point, MouseEvent.MouseUp);
            // The drag ends only after MouseUp events have been raised, so handlers still see the
            // dragged needle's final state.
            DraggingPrimitive = null;
        }
        #endregion //MouseUp

        #region Mouse Click
        /// <summary>
        /// Called when a control is clicked with the mouse.
        /// </summary>
        /// <param name="e">An instance of MouseEventArgs that contains information about the input action.</param>
        protected override void OnMouseClick(MouseEventArgs e)
        {
			base.OnMouseClick(e);
            Point point = new Point(e.X,e.Y);
            this.ProcessState(point, MouseEvent.Click);
        }
        #endregion //Mouse Click

        #region Mouse DoubleClick
        /// <summary>
        /// Called when a control is double-clicked with the mouse.
        /// </summary>
        /// <param name="e">An instance of MouseEventArgs that contains information about the input action.</param>
        protected override void OnMouseDoubleClick(MouseEventArgs e)
        {
			base.OnMouseDoubleClick(e);
            Point point = new Point(e.X,e.Y);
            this.ProcessState(point, MouseEvent.DoubleClick);
        }
        #endregion //Mouse DoubleClick

        #region Mouse State Helper Method
        // helper method to determine what to do as far as
        // adjusting flags on primitives based on a point
        // and mouse event
        private enum MouseEvent {MouseDown, MouseUp, MouseMove, Click, DoubleClick}
        private void ProcessState(Point point, MouseEvent mouseEvent)
        {
            // Reverse changes the order of the shared list itself, not a copy, so the original
            // order is restored once the loop ends. The next paint clears and refills the list.
            this.SceneGraph.Reverse();

            // Iterate over the scene graph
            foreach (Primitive primitive in this.SceneGraph)
            {
                // determine if the point is within the region
                bool result = primitive.HitTest(point);
                // A new event args object is built for each primitive, whether or not it is hit.
                GaugePrimitiveEventArgs primitiveArgs = new GaugePrimitiveEventArgs(primitive);
                
                switch (mouseEvent)
                {
                    #region MouseMove
                    case(MouseEvent.MouseMove):
                        // If the primitive is hit and is not already flagged as IsMouseOver
                        if (result)
                        {
                            // First, check for mouse over
                            if (!primitive.IsMouseOver)
                            {
                                // The flag is set before MouseEnter is raised, so a handler that
                                // reads IsMouseOver sees true.
                                primitive.SetMouseOver(true);

                                // Raise the PrimitiveMouseEnter event
                                OnPrimitiveMouseEnter(primitiveArgs);
                            }

                            // MouseMove is raised on every move over a hit primitive, including
                            // the move that raised MouseEnter.
                            OnPrimitiveMouseMove(primitiveArgs);
                        }
                        else if (primitive.IsMouseOver)
                        {
                            // User is not over the primitive, but the
                            // primitive is flagged as mouse over, so clear it
                            primitive.SetMouseOver(false);
                            
                            // Raise PrimitiveMouseLeave event
                            OnPrimitiveMouseLeave(primitiveArgs);
                        }
                    break;
                    #endregion //MouseMove
                    #region MouseDown
                    case(MouseEvent.MouseDown):
                        // check that the point is inside and
                        // primitive is not already set as mouse down
                        if (result && !primitive.IsMouseDown)
                        {
                            // set the flag
                            primitive.SetMouseDown(true);

                            // Raise PrimitiveMouseDown event
                            OnPrimitiveMouseDown(primitiveArgs);
                        }
                    break;
                    #endregion //MouseDown
                    #region MouseUp
                    case(MouseEvent.MouseUp):                        
                    
                        // Always clear the primitive mouse down flag
                        primitive.SetMouseDown(false);
                    
                        // Raise the MouseUp event only for primitives over which the mouse is over
                        if (result)
                        { 
                            OnPrimitiveMouseUp(primitiveArgs);
                        }                        
                    break;
                    #endregion //MouseUp
                    #region Click
                    case(MouseEvent.Click):                        
                        // Always clear the primitive mouse down flag
                        primitive.SetMouseDown(false);
                    
                        // Raise the Click event only for primitives over which the mouse is over
                        if (result)
                        { 
                            OnPrimitiveClick(primitiveArgs);
                        }                        
                    break;
                    #endregion //Click
                    #region DoubleClick
                    case(MouseEvent.DoubleClick):                        
                        // Always clear the primitive mouse down flag
                        primitive.SetMouseDown(false);
                    
                        // Raise the Double Click event only for primitives over which the mouse is over
                        if (result)
                        { 
                            OnPrimitiveDoubleClick(primitiveArgs);
                        }                        
                    break;
                    #endregion //DoubleClick
                }
            }

            this.SceneGraph.Reverse();
        }
        #endregion //Mouse State Method

        #region PrimitiveMove

        /// <summary>
        /// Occurs when the user moves the mouse over a primitive.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveMouseMove
        {
            add { this._PrimitiveMouseMove += value; }
            remove { this._PrimitiveMouseMove -= value; }
        }
        #endregion //PrimitiveMove
        
        #region PrimitiveMouseEnter

        /// <summary>
        /// Occurs when the user places the pointer over a primitive.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveMouseEnter
        {
            add { this._PrimitiveMouseEnter += value; }
            remove { this._PrimitiveMouseEnter -= value; }
        }
        #endregion //PrimitiveMouseEnter

        #region PrimitiveMouseLeave
        /// <summary>
        /// Occurs when the user moves the pointer away from a primitive.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveMouseLeave
        {
            add { this._PrimitiveMouseLeave += value; }
            remove { this._PrimitiveMouseLeave -= value; }
        }
        #endregion //PrimitiveMouseLeave

        #region PrimitiveMouseDown
        
        /// <summary>
        /// Occurs when the user presses the mouse button while over a primitive.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveMouseDown
        {
            add { this._PrimitiveMouseDown += value; }
            remove { this._PrimitiveMouseDown -= value; }
        }
        #endregion //PrimitiveMouseDown

        #region PrimitiveMouseUp
        /// <summary>
        /// Occurs when the user releases the mouse button while over the primitive.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveMouseUp
        {
            add { this._PrimitiveMouseUp += value; }
            remove { this._PrimitiveMouseUp -= value; }
        }
        #endregion //PrimitiveMouseUp

        #region PrimitiveClick

        /// <summary>
        /// Occurs when a primitive is clicked..
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveClick
        {
            add { this._PrimitiveClick += value; }
            remove { this._PrimitiveClick -= value; }
        }
        #endregion //PrimitiveClick

        #region PrimitiveDoubleClick

        /// <summary>
        /// Occurs when a primitive is double-clicked.
        /// </summary>
        public event GaugePrimitiveEventHandler PrimitiveDoubleClick
        {
            add { this._PrimitiveDoubleClick += value; }
            remove { this._PrimitiveDoubleClick -= value; }
        }
        #endregion //PrimitiveDoubleClick

        #region OnPrimitiveMouseMove
        /// <summary>
        /// Called when the user moves the mouse over a primitive.
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
        protected virtual void OnPrimitiveMouseMove(GaugePrimitiveEventArgs e)
        {
            // Each On method raises its event only when a handler is attached. Overrides must call
            // the base method to keep the event firing.
            if (_PrimitiveMouseMove!=null)
                this._PrimitiveMouseMove(this, e);
        }
        #endregion //OnPrimitiveMouseMove

        #region OnPrimitiveMouseEnter
        /// <summary>
        /// Called when the user places the pointer over a primitive.
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
        protected virtual void OnPrimitiveMouseEnter(GaugePrimitiveEventArgs e)
        {
            if (_PrimitiveMouseEnter!=null)
                this._PrimitiveMouseEnter(this, e);
        }
        #endregion //OnPrimitiveMouseEnter

        #region OnPrimitiveMouseLeave
        /// <summary>
        /// Called when the mouse moves away from a primitive
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
        protected virtual void OnPrimitiveMouseLeave(GaugePrimitiveEventArgs e)
        {
            if (_PrimitiveMouseLeave!=null)
                _PrimitiveMouseLeave(this, e);
        }
        #endregion //OnPrimitiveMouseLeave

        #region OnPrimitiveMouseDown
        /// <summary>
        /// Called when the user presses the mouse button over a primitive.
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
        protected virtual void OnPrimitiveMouseDown(GaugePrimitiveEventArgs e)
        {
            // Subscribers see the event before a drag starts. A handler that changes AllowDrag
            // affects this same press.
            if (_PrimitiveMouseDown != null)
                this._PrimitiveMouseDown(this, e);
            // Only radial needles with AllowDrag set can be dragged. Any other primitive is
            // reported but never becomes DraggingPrimitive.
            RadialGaugeNeedle needle = e.Primitive.Element as RadialGaugeNeedle;
            // If several draggable needles are hit by one press, the last one in iteration order
            // wins.
            if (needle != null && needle.AllowDrag)
                DraggingPrimitive = e.Primitive;
        }

        private Primitive DraggingPrimitive
        {
            get { return _DraggingPrimitive; }
            set { _DraggingPrimitive = value; }
        }
        #endregion //OnPrimitiveMouseDown

        #region OnPrimitiveMouseUp
        /// <summary>
        /// Called when the mouse button is released while the mouse is over a primitive.
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that contains event data.</param>
        protected virtual void OnPrimitiveMouseUp(GaugePrimitiveEventArgs e)
        {
            if (_PrimitiveMouseUp != null)
                this._PrimitiveMouseUp(this, e);
        }
        #endregion //OnPrimitiveMouseUp

        #region OnPrimitiveClick
        /// <summary>
        /// Called when a primitive is clicked.
        /// </summary>
        /// <param name="e">GaugePrimitiveEventArgs object that conatains event data.</param>
        protected virtual void OnPrimitiveClick(GaugePrimitiveEventArgs e)
        {
            if (_PrimitiveClick != null)
                this._PrimitiveClick(this, e); 
        }
        #endregion //OnPrimitiveClick

        #region OnPrimitiveDoubleClick
        /// <summary>
        /// Called when a primitive is double-clicked.
        /// </summary>
        /// <param name="e">UltraGaugePrimitiveEventArgs object that conatains event data.</param>
        protected virtual void OnPrimitiveDoubleClick(GaugePrimitiveEventArgs e)
        {
            if (_PrimitiveDoubleClick != null)
                this._PrimitiveDoubleClick(this, e); 
        }
        #endregion //OnPrimitiveDoubleClick

        #region RenderLabel
        public event RenderLabelEventHandler RenderLabel
        {
            add { this._RenderLabel += value; }
            remove { this._RenderLabel -= value; }
        }

        #endregion //RenderLabel

        #region IGaugeComponent Members

        /// <summary>
        /// This explicit implementation lets the rendering engine raise RenderLabel through the
        /// interface without making OnRenderLabel public.
        /// </summary>
        void IGaugeComponent.OnRenderLabel(RenderLabelEventArgs e)
        {
            this.OnRenderLabel(e);
        }
        #endregion //IGaugeComponent Members

        #region OnRenderLabel
        /// <summary>
        /// Raises the RenderLabel event.
        /// </summary>
        /// <param name="e">UltraGaugeRenderLabelEventArgs object that conatains event data.</param>
        protected virtual void OnRenderLabel(RenderLabelEventArgs e)
        {
            if (_RenderLabel != null)
                this._RenderLabel(this, e); 
        }
        #endregion //OnRenderLabel

        #region Hide Properties
        /// <summary>
        /// Gets or sets the text that's associated with the control.
        /// </summary>
        [Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
        public override string Text
        {
            get { return base.Text; }
            set { base.Text = value; }
        }

        /// <summary>
        /// Gets or sets the font to be used by the control.
        /// </summary>
        [Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
        public override Font Font
        {
            get { return base.Font; }
            set { base.Font = value; }
        }

        /// <summary>
        /// Indicates direction in which window's content should flow.
        /// </summary>
        [Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
        public override RightToLeft RightToLeft
        {
            get { return base.RightToLeft; }
            set { base.RightToLeft = value; }
        }

        #endregion Hide Properties

		#region Implement IUltraLicensedComponent

		UltraLicense IUltraLicensedComponent.License
		{
			get { return _License; }
		}

		bool IGaugeComponent.DesignMode { get { return DesignMode; } }

		/// <summary>
		/// Releases the unmanaged resources used by the UltraGauge and optionally releases the managed resources
		/// </summary>
		/// <param name="disposing">true to release both managed and unmanaged resources; false to release only unmanaged resources.</param>
		protected override void Dispose(bool disposing)
		{
			// The license is released after the base control is disposed. The null check also
			// covers a license that failed validation in the constructor.
			base.Dispose(disposing);

			if ( _License != null )
			{
				_License.Dispose();
				// Setting the field to null makes a second Dispose call a no-op for the license.
				_License = null;
			}
		}

		#endregion Implement IUltraLicensedComponent
	}
}
