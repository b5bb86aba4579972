using System;
using Infragistics.Shared;

namespace Infragistics.UltraGauge.Resources
{
    #region Gradient Enumeration

    /// <summary>
    /// Specifies the type of gradient used when rendering a GaugeElement
    /// </summary>
    /// <seealso cref="GaugeElement.GradientStyle"/>
    public enum Gradient
    {    
        /// <summary>
        /// Specifies a vertical gradient
        /// </summary>
        Vertical = 0,			
        /// <summary>
        /// Specifies a horizontal gradient
        /// </summary>
        Horizontal = 1,			
        /// <summary>
        /// Specifies a backward diagonal gradient
        /// </summary>
        BackwardDiagonal = 2,	
        /// <summary>
        /// Specifies a forward diagonal gradient
        /// </summary>
        ForwardDiagonal = 3,	
        /// <summary>
        /// Specifies a horizontal bump gradient
        /// </summary>
        HorizontalBump = 4,		
        /// <summary>
        /// Specifies a vertical bump gradient
        /// </summary>
        VerticalBump = 5,		
        /// <summary>
        /// Specifies a circular gradient
        /// </summary>
        Circular = 6,	
        /// <summary>
        /// Specifies a rectangular gradient
        /// </summary>
        Rectangular = 7,	
        /// <summary>
        /// Specifies an elliptical gradient
        /// </summary>
        Elliptical = 8
    };

    #endregion // Gradient Enumeration

    #region LinearOrientation Enumeration
    /// <summary>
    /// Specifies the orientation of a LinearGauge
    /// </summary>
    public enum LinearOrientation
    {				
        /// <summary>
        /// Specifes a LinearGauge whose Axis is horizontal
        /// </summary>
        Horizontal,		
        /// <summary>
        /// Specifies a LinearGauge whose Axis is vertical
        /// </summary>
        Vertical,		
    }
    #endregion //LinearOrientation Enum

    #region RadialLabelOrientation Enum
    /// <summary>
    /// The RadialLabelOrientation enum is a collection of related constant values.
    /// </summary>
    public enum RadialLabelOrientation
    {
        /// <summary>
        /// The text is oriented horizontally while drawing.
        /// </summary>
        Horizontal,
        /// <summary>
        /// The text is oriented angularly while drawing.
        /// </summary>
        Angular,
        /// <summary>
        /// The text is oriented outwards of the dial.
        /// </summary>
        Outward
    }
    #endregion //RadialLabelOrientation Enum

    #region LinearTickmarkZPosition Enum
    /// <summary>
    /// Specifies whether tick marks are drawn above or below markers
    /// </summary>
    public enum LinearTickmarkZPosition
    {
        /// <summary>
        /// Tickmarks are drawn on top of markers
        /// </summary>
        AboveMarkers,
        /// <summary>
        /// Tickmarks are drawn underneath markers
        /// </summary>
        BelowMarkers,
    }
    #endregion Tickmark Placement Enum

    #region SegmentMode Enumeration

    /// <summary>
    /// This enumeration specifies the segment mode of a LCDGauge
    /// </summary>
    public enum SegmentMode
    {				
        /// <summary>
        /// Specifies a Seven Segment LCDGauge
        /// </summary>
        SevenSegment,		
        /// <summary>
        /// Specifies a Fourteen Segment LCDGauge
        /// </summary>
        FourteenSegment,	
    }

    #endregion //SegmentMode Enumeration

    #region ImageFit Enumeration

    /// <summary>
    /// This enum specifies the way in which the IGaugeElement.BackgroundImage is sized
    /// </summary>
    public enum ImageFit
    {				
        /// <summary>
        /// Specifies tiling of the image
        /// </summary>
        Tile,		
        /// <summary>
        /// Specifies stretching of the image
        /// </summary>
        Stretch,	
        /// <summary>
        /// Specifies centering of the image
        /// </summary>
        Center,		
    }

    #endregion //ImageFit Enumeration

    #region Direction Enumeration

    /// <summary>
    /// This enumeration is used to specify the direction of displaying characters in a message.
    /// </summary>
    public enum Direction
    {
        /// <summary>
        /// Associated with displaying a message that starts on the right and progresses left.
        /// </summary>
        Left,
        /// <summary>
        /// Associated with displaying a message that starts on the left and progresses right.
        /// </summary>
        Right,
        /// <summary>
        /// Associated with displaying a message that starts on the bottom and progresses towards the top.
        /// </summary>
        Upward,
        /// <summary>
        /// Associated with displaying a message that starts on top and progresses towards the bottom.
        /// </summary>
        Downward
    }
    #endregion //Direction Enumeration

    #region Measure Enumeration        
    /// <summary>
    /// Represents a positional value in pixels or percent
    /// </summary>
    /// <seealso cref="Infragistics.UltraGauge.Resources.LinearGauge"/>
    /// <seealso cref="Infragistics.UltraGauge.Resources.RadialGauge"/>
    public enum Measure
    {
        /// <summary>
        /// Specifies Pixel Measure
        /// </summary>
        Pixels,	
        /// <summary>
        /// Specifies Percent Measure
        /// </summary>
        Percent,			
    }
    #endregion // Measure Enumeration    

}
