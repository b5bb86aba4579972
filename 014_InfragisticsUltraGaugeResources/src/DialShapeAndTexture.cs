using System.ComponentModel.Design;
using System.Drawing.Design;
using System.Windows.Forms;
using Infragistics.Shared;
using Infragistics.Win;
using System.Runtime.CompilerServices;
using Infragistics.UltraGauge.Resources;
using System.Drawing.Imaging;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using System.Drawing.Text;
using System.Windows.Forms.Design;
using System.Windows.Forms.PropertyGridInternal;
using System.Windows.Forms.Layout;
using System.Security;

namespace Infragistics.UltraGauge.Resources
{
    #region DialShape Enumeration

    /// <summary>
    /// Specifies the possible shapes of a DialGauge
    /// </summary>
    public enum DialShape
    {				
        /// <summary>
        /// Specifies a non-rectangular (i.e. elliptical or circular) dial
        /// </summary>
        Elliptical,		
        /// <summary>
        /// Specifies a rectangular dial where the width of the dial is at least the height
        /// </summary>
        Rectangular,	
    }

    #endregion DialShape Enumeration
	
    #region Texture Enumeration

    /// <summary>
    /// <see cref="Texture"/> is an enumeration that specifies well known stock textures that can be used for <see cref="Marker"/> instances
    /// </summary>
    public enum Texture
    {
        /// <summary>
        /// A stock texture representing an arrow
        /// </summary>
        Arrow = 0,
        /// <summary>
        /// A stock texture representing bars
        /// </summary>
        Bars = 1,
        /// <summary>
        /// A stock texture representing blocks
        /// </summary>
        Blocks = 2,
        /// <summary>
        /// A stock texture representing boxes
        /// </summary>
        Boxes = 3,
        /// <summary>
        /// A stock texture representing a button
        /// </summary>
        Button = 4,
        /// <summary>
        /// A stock texture representing canvas
        /// </summary>
        Canvas = 5,
        /// <summary>
        /// A stock texture representing carpet
        /// </summary>
        Carpet = 6,
        /// <summary>
        /// A stock texture representing circles
        /// </summary>
        Circle = 7,
        /// <summary>
        /// A stock texture representing clouds
        /// </summary>
        Cloud = 8,
        /// <summary>
        /// A stock texture representing crackle
        /// </summary>
        Crackle = 9,
        /// <summary>
        /// A stock texture representing crown jewels
        /// </summary>
        CrownJewels = 10,
        /// <summary>
        /// A stock texture representing a dark grained surface
        /// </summary>
        DarkGrain = 11,
        /// <summary>
        /// A stock texture representing diamonds
        /// </summary>
        Diamonds = 12,
        /// <summary>
        /// A stock texture representing an eye
        /// </summary>
        Eye = 13,
        /// <summary>
        /// A stock texture representing fabric
        /// </summary>
        FabricA = 14,
        /// <summary>
        /// A stock texture representing fabric
        /// </summary>
        FabricB = 15,
        /// <summary>
        /// A stock texture representing a grained surface
        /// </summary>
        GrainA = 16,
        /// <summary>
        /// A stock texture representing a grained surface
        /// </summary>
        GrainB = 17,
        /// <summary>
        /// A stock texture representing a grained surface
        /// </summary>
        GrainC = 18,
        /// <summary>
        /// A stock texture representing a grate
        /// </summary>
        Grate = 19,
        /// <summary>
        /// A stock texture representing horizontal lines
        /// </summary>
        Horizontal = 20,
        /// <summary>
        /// A stock texture representing a light grained surface
        /// </summary>
        LightGrain = 21,
        /// <summary>
        /// A stock texture representing metal curtains
        /// </summary>
        MetalCurtains = 22,
        /// <summary>
        /// A stock texture representing molten rock surface
        /// </summary>
        MoltenRock = 23,
        /// <summary>
        /// A stock texture representing needles
        /// </summary>
        Needles = 24,
        /// <summary>
        /// A stock texture representing nubs
        /// </summary>
        Nubs = 25,
        /// <summary>
        /// A stock texture representing tissue
        /// </summary>
        PaperTowel = 26,
        /// <summary>
        /// A stock texture representing rings
        /// </summary>
        Rings = 27,
        /// <summary>
        /// A stock texture representing a speckled surface
        /// </summary>
        Speckle = 28,
        /// <summary>
        /// A stock texture representing staples
        /// </summary>
        Staples = 29,
        /// <summary>
        /// A stock texture representing TV static
        /// </summary>
        TVStatic = 30,
        /// <summary>
        /// A stock texture representing tree roots
        /// </summary>
        TreeRoots = 31,
        /// <summary>
        /// A stock texture representing a twirl
        /// </summary>
        TwirlA = 32,
        /// <summary>
        /// A stock texture representing a twirl
        /// </summary>
        TwirlB = 33,
        /// <summary>
        /// A stock texture representing a vague texture
        /// </summary>
        Vague = 34,
        /// <summary>
        /// A stock texture representing vertical lines
        /// </summary>
        Vertical = 35, 
        /// <summary>
        /// A stock texture representing weave
        /// </summary>
        Weave = 36,
        /// <summary>
        /// A stock texture representing a natural wood surface
        /// </summary>
        Wood = 37,
    }
    #endregion

}
