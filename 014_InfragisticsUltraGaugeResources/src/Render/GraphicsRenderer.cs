/*
 * Draws a scene of gauge primitives onto a GDI+ Graphics surface. Render stores the surface in a
 * private property, locks on it and walks the scene in order, sending each primitive to the Draw
 * overload for its runtime type. GraphicsContext entries do not draw anything; they change the
 * clip or smoothing state that later primitives inherit. Each Draw method first checks the
 * geometry with Validate, then fills with the element's brush and outlines with its pen, and it
 * disposes both. A fill or outline is skipped when its element, or the brush or pen that element
 * returns, is null.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using Infragistics.UltraGauge.Resources.Serialization;
using Infragistics.Win.UltraWinGauge;

namespace Infragistics.UltraGauge.Resources.Render
{
  internal sealed class GraphicsRenderer : RendererBase
  {
    /// <summary>
    /// Used by Draw(Arc) to space the points of the inner curve one degree apart.
    /// </summary>
    private const double OneDegreeInRadians = 0.017453292519943295;

    private Graphics _Graphics = null;

    private Graphics Graphics
    {
      get { return _Graphics; }
      set { _Graphics = value; }
    }

    /// <summary>
    /// Order in the scene matters because GraphicsContext entries change clip and smoothing on the
    /// shared surface, so each primitive is drawn with whatever state the entries before it left.
    /// The type tests run in a fixed order and the first match wins, and a primitive that matches
    /// none is skipped.
    /// </summary>
    public void Render(PrimitiveCollection scene, Graphics graphics)
    {
      this.Graphics = graphics;

      // Locking on the Graphics object serializes any Render calls that target the same surface.
      lock (this.Graphics)
      {
        foreach (Primitive p in scene)
        {
					Box box = p as Box;
          if (box != null) { this.Draw(box); continue; }
					
				  Ellipse ellipse = p as Ellipse;
          if (ellipse != null) { this.Draw(ellipse); continue;  }

          Wedge wedge = p as Wedge;
          if (wedge != null) { this.Draw(wedge); continue; }

          Line line = p as Line;
          if (line != null) { this.Draw(line); continue; }

				  Polygon polygon = p as Polygon;
          if (polygon != null) { this.Draw(polygon); continue; }

					Text text = p as Text;
          if (text != null) { this.Draw(text); continue; }

          Arc arc = p as Arc;
          if (arc != null) { this.Draw(arc); continue; }

          Path path = p as Path;
          if (path != null) { this.Draw(path); continue; }

					GraphicsContext graphicsContext = p as GraphicsContext;
					if (graphicsContext != null) { this.Apply(graphicsContext); continue; }
        }
      }

      // Clearing the field releases the caller's Graphics once the scene has been drawn.
      this.Graphics = null;
    }

    protected override void Draw(Box box) 
    {
			// The box supplies its own outline path, and nothing is drawn when that path is null.
			if (Validate(box.Bounds) == false) return;
			using (GraphicsPath path = box.GetGraphicsPath())
			{
				if (path == null) return;
				
				if (box.BrushElement != null)
					using (Brush brush = box.BrushElement.GetBrush(box.Bounds))
						if (brush != null)
							Graphics.FillPath(brush, path);

				if (box.StrokeElement != null)
					using (Pen pen = box.StrokeElement.GetPen(box.Bounds))
						if (pen != null) 
							Graphics.DrawPath(pen, path);
			}
		}

    protected override void Draw(Ellipse ellipse)
    {
			if (Validate(ellipse.Bounds) == false) return;
			if (ellipse.BrushElement != null)
				using (Brush brush = ellipse.BrushElement.GetBrush(ellipse.Bounds))
					if (brush != null) Graphics.FillEllipse(brush, ellipse.Bounds);

			if (ellipse.StrokeElement != null)
				using (Pen pen = ellipse.StrokeElement.GetPen(ellipse.Bounds))
					if (pen != null) Graphics.DrawEllipse(pen, ellipse.Bounds);
		}

    protected override void Draw(Wedge wedge) 
    {
      // A zero sweep, for example a start and end of 30 degrees each, draws nothing.
      if (Validate(wedge.Bounds) == false || (wedge.EndAngle - wedge.StartAngle == 0)) return;
      using (GraphicsPath path = wedge.GetGraphicsPath())
      {
        if (wedge.BrushElement != null)
          using (Brush brush = wedge.BrushElement.GetBrush(wedge.Bounds))
            if (brush != null)
              Graphics.FillPath(brush, path);

        if (wedge.StrokeElement != null)
          using (Pen pen = wedge.StrokeElement.GetPen(wedge.Bounds))
            if (pen != null) 
              Graphics.DrawPath(pen, path);
      }
		}

    protected override void Draw(Line line)
    {
			// A line has only a stroke, and its pen is requested without bounds, unlike the
			// shapes.
			if (Validate(line.P1) == false || Validate(line.P2) == false) return;
			if (line.StrokeElement != null)
				using (Pen pen = line.StrokeElement.GetPen())
					if (pen != null) Graphics.DrawLine(pen, line.P1, line.P2);
		}

    protected override void Draw(Polygon polygon) 
    {
      if (Validate(polygon.Points) == false) return;

      using (GraphicsPath path = new GraphicsPath())
      {
        path.AddPolygon(polygon.Points);
        // The bounds of the point set are passed to GetBrush and GetPen, so both are sized to the
        // polygon's actual extent.
        RectangleF bounds = path.GetBounds();
      
        if (polygon.BrushElement != null)
          using (Brush brush = polygon.BrushElement.GetBrush(bounds))
            if (brush != null)
              Graphics.FillPath(brush, path);
		
        if (polygon.StrokeElement != null)
          using (Pen pen = polygon.StrokeElement.GetPen(bounds))
            if (pen != null) 
              Graphics.DrawPath(pen, path);
      }
    }

    protected override void Draw(Text text)
    {
			if (text.BrushElement != null)
			{
				Rectangle bounds = text.Bounds;
				PointF textLocation;
				// When Bounds has a size, the text is centred in that rectangle. Otherwise
				// Bounds.Location is treated as the centre, and a rectangle of the measured string
				// size is built around it. For example, a location of (100,50) and a measured size
				// of 40x10 give the rectangle (80,45,40,10).
				if (bounds.Size != Size.Empty)
				{
					bounds = text.Bounds;
					textLocation = Geometry.CenterOf(bounds);
				}
				else
				{
					textLocation = text.Bounds.Location;
					SizeF size = Platform.GetStringSizePixels(text.TextString, text.Font);
					bounds = Rectangle.Round(new RectangleF(textLocation.X - size.Width / 2, textLocation.Y - size.Height / 2, size.Width, size.Height));
				}

				// Text is skipped when an edge sits at Int32.MinValue or when the width or height
				// is not positive.
				if (bounds.Left == Int32.MinValue || bounds.Top == Int32.MinValue || bounds.Width <= 0 || bounds.Height <= 0) return;

				float rotationAngle = (float)text.RotationAngle;

				// Rotation pivots on textLocation by translating to it, rotating, and translating
				// back. Save and Restore undo this transform so that later primitives are not
				// rotated.
				GraphicsState state = this.Graphics.Save();
				this.Graphics.TranslateTransform(textLocation.X, textLocation.Y);
				this.Graphics.RotateTransform(rotationAngle);
				this.Graphics.TranslateTransform(-textLocation.X, -textLocation.Y);

				using (Brush brush = text.BrushElement.GetBrush(bounds))
				{
					if (brush != null)
					{
						// NoWrap and NoClip with centre alignment keep the string on one line and
						// centred on the rectangle, even when the string is wider than the
						// rectangle.
						StringFormat sf = new StringFormat(StringFormatFlags.NoWrap | StringFormatFlags.NoClip);
						sf.Alignment = StringAlignment.Center;
						sf.LineAlignment = StringAlignment.Center;
						sf.Trimming = StringTrimming.None;
						Graphics.DrawString(text.TextString, text.Font, brush, bounds, sf);
					}
				}

				this.Graphics.Restore(state);
			}
		}

    protected override void Draw(Arc arc)
    {
      if (Validate(arc.Bounds) == false || Double.IsNaN(arc.StartAngle) || Double.IsNaN(arc.EndAngle)) return;

      PointF bounds = Geometry.CenterOf(arc.Bounds);
      
      double startAngle = Geometry.DegreeToRadian(arc.StartAngle);
      double endAngle = Geometry.DegreeToRadian(arc.EndAngle);
      double radius = arc.Bounds.Height / 2.0;
      double eccentricity = Geometry.Eccentricity(arc.Bounds);

      PointF p1 = Geometry.EllipsePointAlternate(startAngle, eccentricity, bounds, radius, arc.InnerExtentStart);
      PointF p2 = Geometry.EllipsePointAlternate(endAngle, eccentricity, bounds, radius, arc.InnerExtentEnd);
		
      // Steps counts the whole degrees in the sweep. For example, a 45.5 degree sweep gives 45
      // steps, and any sweep under one degree gives 0, so nothing is drawn.
      int steps = (int)Math.Floor(Math.Abs(endAngle - startAngle) / OneDegreeInRadians);
      if (steps == 0) return;

      // The array always has at least two entries. The first holds the exact start point, the last
      // holds the exact end point, and the entries between are one degree apart from the start
      // angle.
      PointF[] p = new PointF[Math.Max(steps, 2)];

      p[0] = p1;
      p[p.Length - 1] = p2;

      // The inner extent is interpolated linearly across the steps. For example, a start extent of
      // 10, an end extent of 20 and 10 steps give an increase of 1 per step.
      double extend = arc.InnerExtentEnd - arc.InnerExtentStart;
      double step = extend / steps;

      for (int i = 1; i < p.Length - 1; i++)
      {
        double theatStep = startAngle + OneDegreeInRadians * i;
        double extendStep = arc.InnerExtentStart + step * i;
        p[i] = Geometry.EllipsePointAlternate(theatStep, eccentricity, bounds, radius, extendStep);
      }

      using (GraphicsPath path = new GraphicsPath())
      {
        // The outer edge runs from EndAngle back to StartAngle using a negative sweep in degrees.
        // The inner curve, with tension 0.5, then runs from the start point to the end point, and
        // CloseFigure joins them into a closed band.
        path.AddArc(arc.Bounds, (float)arc.EndAngle, -(float)(arc.EndAngle - arc.StartAngle));
        path.AddCurve(p, 0.5f);
        path.CloseFigure();

        if (arc.BrushElement != null)
          using (Brush brush = arc.BrushElement.GetBrush(arc.Bounds))
            if (brush != null)
              Graphics.FillPath(brush, path);
	
        if (arc.StrokeElement != null)
          using (Pen pen = arc.StrokeElement.GetPen(arc.Bounds))
            if (pen != null)
              Graphics.DrawPath(pen, path);
      }
		}

    protected override void Draw(Path path)
    {
      // A path that is null, empty or fails validation draws nothing.
      if (path.GraphicsPath == null ||
        path.GraphicsPath.PointCount == 0 ||
        Validate(path.GraphicsPath.PathPoints) == false) return;

      RectangleF bounds = path.GraphicsPath.GetBounds();

      if (path.BrushElement != null)
        using (Brush brush = path.BrushElement.GetBrush(bounds))
          if (brush != null)
						Graphics.FillPath(brush, path.GraphicsPath);
	
      if (path.StrokeElement != null)
        using (Pen pen = path.StrokeElement.GetPen(bounds))
          if (pen != null) 
						Graphics.DrawPath(pen, path.GraphicsPath);
    }

		/// <summary>
		/// The steps run in a fixed order: reset, rectangle clip, path clip, then smoothing. A
		/// reset therefore clears the old clip before a new clip is combined using CombineMode.
		/// </summary>
		protected override void Apply(GraphicsContext graphicsContext)
		{
			if (graphicsContext.ResetClip) Graphics.ResetClip();
			if (graphicsContext.ClipBounds != Rectangle.Empty) Graphics.SetClip(graphicsContext.ClipBounds, graphicsContext.CombineMode);
			// The clip path is disposed once it has been applied, so this GraphicsContext's path
			// is used up by this call.
			if (graphicsContext.ClipPath != null) { Graphics.SetClip(graphicsContext.ClipPath, graphicsContext.CombineMode); graphicsContext.ClipPath.Dispose(); }
			if (graphicsContext.ChangeSmoothingMode == true
				&& graphicsContext.SmoothingMode != SmoothingMode.Invalid)
				Graphics.SmoothingMode = graphicsContext.SmoothingMode;
		}
  } // GraphicsRenderer
}
