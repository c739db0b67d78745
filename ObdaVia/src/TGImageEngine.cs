/*
 * Holds a working image in CurrentImage and changes it in place with GDI+ colour-matrix effects
 * and with text or picture watermarks, or returns scaled copies of it for display. Each effect or
 * watermark call first clones CurrentImage into UndoImage and then redraws or replaces
 * CurrentImage. It then raises a completion event and returns Zoom at the stored factor, so
 * callers show a scaled copy while CurrentImage keeps its native size. Watermarks are stamped by
 * drawing the mark onto a transparent scratch bitmap and darkening base pixels wherever that
 * scratch is not fully transparent. CurrentImage must be set before any effect, zoom or watermark
 * call, because each reads its size directly.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Drawing.Imaging;
using System.Drawing.Text;

namespace ObdaVia
{

[ToolboxBitmap(typeof(TGFadeEngine), "ImageEngine.png")]
public class TGImageEngine : System.ComponentModel.Component
{

	/// <summary>
	/// Chains to the parameterless constructor so the defaults exist before the component joins the
	/// container.
	/// </summary>
	public TGImageEngine(System.ComponentModel.IContainer Container) : this()
	{

		//Required for Windows.Forms Class Composition Designer support
		Container.Add(this);

	}

	public TGImageEngine()
	{

		//This call is required by the Windows.Forms Designer.
		InitializeComponent();

		//Add any initialization after the InitializeComponent() call
        iBlurProgress = 0;
		dblZoomFactor = 1;
		// 5 is the neutral value, because BrightnessColorMatrix(5) gives a zero offset.
		iBrightness = 5;
		fWatermarkFont = new Font("Arial", 8.25f);

	}

	//Component overrides dispose to clean up the component list.
	protected override void Dispose(bool disposing)
	{
		if (disposing) {
			if ((components != null)) {
				components.Dispose();
			}
		}
		base.Dispose(disposing);
	}

	//Required by the Windows.Forms Class Composition Designer
	private System.ComponentModel.IContainer components;

	//NOTE: The following procedure is required by the Windows.Forms Class Composition Designer
	//It can be modified using the Windows.Forms Class Composition Designer.  
	//Do not modify it using the code editor.
	[System.Diagnostics.DebuggerStepThrough()]private void InitializeComponent()
	{
		components = new System.ComponentModel.Container();
	}
    /// <summary>
    /// Both events are invoked synchronously, so handlers run before the effect or watermark method
    /// returns.
    /// </summary>
    public delegate void WatermarkCompletedEventHandler();
    public event WatermarkCompletedEventHandler WatermarkCompleted;
    public delegate void EffectCompleteEventHandler();
    public event EffectCompleteEventHandler EffectComplete;


    /// <summary>
    /// The null check avoids a NullReferenceException when nothing is subscribed.
    /// </summary>
    private void RaiseEffectComplete()
    {
        if (EffectComplete != null)
        {
            EffectComplete();
        }
    }

    private void RaiseWatermarkCompleted()
    {
        if (WatermarkCompleted != null)
        {
            WatermarkCompleted();
        }
    }

    private int iBlurProgress;
    [System.ComponentModel.Browsable(false)]
    public int BlurProgress
    {
        get
        {
            return this.iBlurProgress;
        }
    }
    
    private System.Drawing.Image imgMain;
    [System.ComponentModel.Browsable(false)]
    public System.Drawing.Image MainImage
    {
        get
        {
            return this.imgMain;
        }
        set
        {
            this.imgMain = value;
        }
    }


    private System.Drawing.Image imgRevertImage;
    [System.ComponentModel.Browsable(false)]
    public System.Drawing.Image RevertImage
    {
        get
        {
            return this.imgRevertImage;
        }
        set
        {
            this.imgRevertImage = value;
        }
    }

    /// <summary>
    /// Overwritten with a clone of CurrentImage at the start of EffectImage(ColorMatrix) and
    /// ExecuteWatermarking, so it holds exactly one step back.
    /// </summary>
    private System.Drawing.Image imgUndoImage;

    [System.ComponentModel.Browsable(false)]
    public System.Drawing.Image UndoImage
    {
        get
        {
            return this.imgUndoImage;
        }
        set
        {
            this.imgUndoImage = value;
        }
    }

    private System.Drawing.Image imgCurrentImage;
    [System.ComponentModel.Browsable(false)]
    public System.Drawing.Image CurrentImage
    {
        get
        {
            return this.imgCurrentImage;
        }
        set
        {
            this.imgCurrentImage = value;
        }
    }

    /// <summary>
    /// Written only by Zoom. ZoomIn and ZoomOut add to or subtract from it, and effects and
    /// watermarks reuse it to rescale their output.
    /// </summary>
    private double dblZoomFactor;
    [System.ComponentModel.Browsable(false)]
    public double ZoomFactor
    {
        get
        {
            return this.dblZoomFactor;
        }
    }

    /// <summary>
    /// Last scaled size computed by Zoom.
    /// </summary>
    private System.Drawing.Size szImageSize;
    [System.ComponentModel.Browsable(false)]
    private System.Drawing.Size ImageSize
    {
        get
        {
            return this.szImageSize;
        }
    }

    private int iBrightness;

    [System.ComponentModel.Browsable(false)]
    public int Brightness
    {
        get
        {
            return this.iBrightness;
        }
    }

    /// <summary>
    /// Builds an identity matrix whose fifth row adds fixed offsets. GDI+ works on components in
    /// the 0..1 range, so dividing by 255 lets callers pass byte units. For example, red = 51 adds
    /// 0.2, which is +51 to every pixel's red, clipped at 255. The default alpha of 0 leaves
    /// transparency unchanged.
    /// </summary>
    public ColorMatrix TranslateImageColorMatrix(float red, float green, float blue, float alpha = 0f)
    {
		float redOffset = red / 255.0f;
        float greenOffset = green / 255.0f;
		float blueOffset = blue / 255.0f;
		float alphaOffset = alpha / 255.0f;
        ColorMatrix colorMatrix = new ColorMatrix(new float[][] {
			new float[] {  1,  0f, 0f,  0f, 0 },
			new float[] { 0f,   1, 0f,  0f,  0 },
			new float[] { 0f,  0f, 1f,  0f,  0 },
			new float[] { 0f,  0f, 0f,  1f, 0 },
			new float[] { redOffset, greenOffset, blueOffset, alphaOffset, 1 }
		});
		return colorMatrix;
    }
	#region Effects

    /// <summary>
    /// Each output channel becomes 0.299R + 0.587G + 0.114B, because row i is the weight of input
    /// component i in every output column. The weights sum to 1, so white stays white, and pure red
    /// (255,0,0) becomes about (76,76,76).
    /// </summary>
    public ColorMatrix GrayscaleColorMatrix()
    {
        ColorMatrix colorMatrix = new ColorMatrix(new float[][] {
			new [] { 0.299f, 0.299f, 0.299f, 0f, 0 },
			new [] { 0.587f, 0.587f, 0.587f, 0f, 0 },
			new [] { 0.114f, 0.114f, 0.114f, 0f, 0 },
			new [] { 0f, 0f, 0f, 1f, 0 },
			new [] { 0f, 0f, 0f, 0f, 1 }
		});
        return colorMatrix;
    }

    /// <summary>
    /// Each colour channel becomes 1 − input through the -1 diagonal plus the +1 offset row, and
    /// alpha is kept. For example, a channel value of 200 becomes 55.
    /// </summary>
    public ColorMatrix NegativeColorMatrix()
	{
        ColorMatrix colorMatrix = new ColorMatrix(new float[][] {
			new [] { -1, 0f, 0f, 0f, 0f },
			new [] { 0f, -1, 0f, 0f, 0f },
			new [] { 0f, 0f, -1, 0f, 0f },
			new [] { 0f, 0f, 0f, 1f, 0f },
			new [] { 1f, 1f, 1f, 0f, 1f }
		});
		return colorMatrix;
	}

    /// <summary>
    /// Every output channel mixes all three inputs. The red and green columns sum above 1 (1.351
    /// and 1.203), so white clips to 255 there, while blue gives 0.937, about 239.
    /// </summary>
    public ColorMatrix SepiaColorMatrix()
	{
        ColorMatrix colorMatrix = new ColorMatrix(new float[][] {
			new [] { 0.393f, 0.349f, 0.272f, 0f, 0 },
			new [] { 0.769f, 0.686f, 0.534f, 0f, 0 },
			new [] { 0.189f, 0.168f, 0.131f, 0f, 0 },
			new [] { 0f, 0f, 0f, 1f, 0 },
			new [] { 0f, 0f, 0f, 0f, 1 }
		});
		return colorMatrix;
    }

    public ColorMatrix BrightnessColorMatrix(int BrightnessValue)
    {
        // Maps the value to an offset of (value − 5) × 0.2 added to R, G and B. For example, 7
        // gives +0.4 (about +102), 0 gives −1.0 (black) and 10 gives +1.0 (white).
        float brightness = (float)((checked(BrightnessValue - 5)) * 0.2);
        ColorMatrix colorMatrix = new ColorMatrix(new float[][] {
			new float[] { 1 , 0, 0, 0, 0 },
			new float[] { 0 , 1, 0, 0, 0 },
			new float[] { 0 , 0, 1, 0, 0 },
			new float[] { 0 , 0, 0, 1, 0 },
			new [] { brightness , brightness, brightness, 0, 1 }
		});
		return colorMatrix;
	}

    /// <summary>
    /// Applies any colour matrix to CurrentImage in place. The UndoImage clone is taken outside the
    /// try, so a null CurrentImage throws to the caller.
    /// </summary>
    public Image EffectImage(ColorMatrix cMatrix)
    {
        this.UndoImage = CurrentImage.Clone() as Image;
        Image result;
        try
        {
            // A separate copy is used as the draw source because the Graphics writes into
            // CurrentImage itself.
            Bitmap curBitmap = new Bitmap(CurrentImage);
            Graphics graph;
            ImageAttributes atts;
            Rectangle rc = new Rectangle(0, 0, CurrentImage.Width, CurrentImage.Height);
            // Graphics.FromImage throws for indexed pixel formats, which lands in the catch below.
            graph = System.Drawing.Graphics.FromImage(CurrentImage);
            atts = new ImageAttributes();
            atts.SetColorMatrix(cMatrix);
            graph.DrawImage(curBitmap, rc, 0, 0, CurrentImage.Width, CurrentImage.Height, GraphicsUnit.Pixel, atts);
            graph.Dispose();
            curBitmap.Dispose();
            atts.Dispose();
            // Returns a copy scaled at the current factor so the display keeps its zoom.
            result = this.Zoom(this.ZoomFactor);
            RaiseEffectComplete();
        }
        catch (System.Exception)
        {
            // On failure, returns the pre-effect clone without raising EffectComplete.
            result = this.UndoImage;
        }
        return result;
    }

    /// <summary>
    /// Maps the three supported modes to their matrices. Any other value returns null before
    /// UndoImage is touched.
    /// </summary>
    public Image EffectImage(ImageMode Mode)
    {
        ColorMatrix cMatrix;
        switch (Mode)
        {
            case ImageMode.GrayScale:
                cMatrix = GrayscaleColorMatrix();
                break;
            case ImageMode.Negative:
                cMatrix = NegativeColorMatrix();
                break;
            case ImageMode.Sepia:
                cMatrix = SepiaColorMatrix();
                break;
            default:
                return null;
        }
        return EffectImage(cMatrix);
    }
#endregion

#region Zoom
/// <summary>
/// Sets the zoom factor and returns CurrentImage scaled by it as a new Bitmap; CurrentImage itself
/// keeps its size. A factor that leaves no pixel makes the Bitmap constructor throw.
/// </summary>
public Image Zoom(double Value)
{
    dblZoomFactor = Value;
    // Convert.ToInt32 rounds to the nearest whole pixel. For example, a 640×480 image at 0.25
    // gives 160×120, and at 1.5 gives 960×720.
    szImageSize = new Size(Convert.ToInt32(CurrentImage.Width * Value), Convert.ToInt32(CurrentImage.Height * Value));
    return new Bitmap(CurrentImage, szImageSize);
}

public Image ZoomIn(double Value)
{
    // From a factor of 1, ZoomIn(0.25) zooms to 1.25.
    return Zoom(ZoomFactor + Value);
}

public Image ZoomOut(double Value)
{
    return Zoom(ZoomFactor - Value);
}

/// <summary>
/// Picks a preset factor from how the image compares with the container, and the first matching
/// test wins. The non-short-circuit | and &amp; evaluate every operand, and the checked products
/// throw OverflowException for extreme widths. For a 600×600 container: 2000×1000 gives 0.25,
/// 1000×500 gives 0.5, 250×200 gives 2, 350×250 gives 1.5 (700 is not under 600, but 525 and 500
/// are), and 400×350 gives 1.
/// </summary>
public Image SetImage(Size ContainerSize)
{
    if (CurrentImage.Width / 2d > ContainerSize.Width | CurrentImage.Height / 2d > ContainerSize.Height)
    {
        return Zoom(0.25);
    }
    else if (CurrentImage.Width > ContainerSize.Width | CurrentImage.Height > ContainerSize.Height)
    {
        return Zoom(0.5);
    }
    else if (checked(CurrentImage.Width * 2) < ContainerSize.Width & checked(CurrentImage.Height * 2) < ContainerSize.Height)
    {
        return Zoom(2);
    }
    else if (checked(CurrentImage.Width * 2) > ContainerSize.Width & checked(CurrentImage.Height * 2) > ContainerSize.Height)
    {
        return Zoom(1);
    }
    else if (CurrentImage.Width * 1.5 < ContainerSize.Width & checked(CurrentImage.Height * 2) < ContainerSize.Height)
    {
        return Zoom(1.5);
    }
    else
    {
        return Zoom(1);
    }
}
#endregion

#region Watermark

/// <summary>
/// Selects the branch in ExecuteWatermarking. The default value 0 means text.
/// </summary>
public enum wWatermarkType
{
    TextWatermark = 0,
    ImageWatermark = 1
}
public wWatermarkType WatermarkType
{
get
{
    return wtWatermarkType;
}
set
{
    wtWatermarkType = value;
}
}



/// <summary>
/// A 3×3 grid of anchor points used by AddWatermark to place the mark.
/// </summary>
public enum wWatermarkLocation
{
    TopLeft = 0,
    TopCenter = 1,
    TopRight = 2,
    MiddleLeft = 3,
    MiddleCenter = 4,
    MiddleRight = 5,
    BottomLeft = 6,
    BottomCenter = 7,
    BottomRight = 8
}
public wWatermarkLocation WatermarkLocation
{
get
{
    return wlWatermarkLocation;
}
set
{
    wlWatermarkLocation = value;
}
}



public string WatermarkText
{
get
{
    return sWatermarkText;
}
set
{
    sWatermarkText = value;
}
}



public Font WatermarkFont
{
get
{
    return fWatermarkFont;
}
set
{
    fWatermarkFont = value;
}
}



/// <summary>
/// Holds a file path, which is loaded with the Bitmap constructor when an image watermark runs.
/// </summary>
public string WatermarkImage
{
get
{
    return sWatermarkFileName;
}
set
{
    sWatermarkFileName = value;
}
}

private wWatermarkType wtWatermarkType;
private wWatermarkLocation wlWatermarkLocation;
private string sWatermarkText;
private Font fWatermarkFont;
private string sOriginalFileName;
private string sWatermarkFileName;

/// <summary>
/// Renders the label to its own bitmap and stamps it onto CurrentImage. A null or empty label
/// returns null and leaves CurrentImage unchanged.
/// </summary>
private Bitmap ExecuteTextWatermark(string WatermarkLabel, Font WatermarkFont, wWatermarkLocation Location)
	{
        if (string.IsNullOrEmpty(WatermarkLabel))
        {
            return null;
        }
			
		Bitmap OrigImage = new Bitmap(CurrentImage);
		Graphics gMeasure;
		// The 1×1 bitmap only provides a Graphics for MeasureString.
		Bitmap bTempImage = new Bitmap(1, 1);
			
		// Temporary image to measure the string.
			
		gMeasure = System.Drawing.Graphics.FromImage(bTempImage);
		SizeF sfTextSize = gMeasure.MeasureString(WatermarkText, WatermarkFont);
		// Rounds the measured size up so the text is not clipped. For example, 57.3×13.8 gives a
		// 58×14 bitmap.
		bTempImage = new Bitmap(Convert.ToInt32(Math.Ceiling(sfTextSize.Width)), Convert.ToInt32(Math.Ceiling(gMeasure.MeasureString(WatermarkText, WatermarkFont).Height)));
		gMeasure.Dispose();
		gMeasure = System.Drawing.Graphics.FromImage(bTempImage);
		// Without antialiasing, text pixels are fully opaque black and everything else stays
		// transparent. This fits AddWatermark's alpha > 0 test.
		gMeasure.TextRenderingHint = TextRenderingHint.SingleBitPerPixelGridFit;
		gMeasure.DrawString(WatermarkLabel, WatermarkFont, Brushes.Black, 0, 0);
		// CurrentImage is replaced before the event, so handlers see the watermarked image.
		CurrentImage = AddWatermark(OrigImage, bTempImage, Location);
		RaiseWatermarkCompleted();
		gMeasure.Dispose();
		OrigImage.Dispose();
		bTempImage.Dispose();

		return (Bitmap)this.Zoom(ZoomFactor);
	}

	private Bitmap ExecuteImageWatermark(string WatermarkImageFileName, wWatermarkLocation Location)
	{
        // Only null is rejected here. An empty or missing path makes the Bitmap constructor throw.
        if (WatermarkImageFileName == null)
        {
            return null;
        }
			
		Bitmap OrigImage = new Bitmap(CurrentImage);
		Bitmap WatermarkImage = new Bitmap(WatermarkImageFileName);
		CurrentImage = AddWatermark(OrigImage, WatermarkImage, Location);
		RaiseWatermarkCompleted();
		OrigImage.Dispose();
		WatermarkImage.Dispose();

		return (Bitmap)this.Zoom(ZoomFactor);
	}

    /// <summary>
    /// Returns a new bitmap, owned by the caller, in which the base is darkened under the mark's
    /// non-transparent pixels.
    /// </summary>
    private Bitmap AddWatermark(Bitmap OriginalImage, Bitmap WatermarkImage, wWatermarkLocation Location)
    {
        // Throws if the mark is wider or taller than the base.
        if (WatermarkImage.Width > OriginalImage.Width | WatermarkImage.Height > OriginalImage.Height)
        {
            throw new System.Exception("The watermark must be smaller than the original image.");
        }

        Bitmap TempImage = new Bitmap(OriginalImage);

        Graphics gDraw;

        int intXStart = 0;
        int intYStart = 0;
        int intWidth = WatermarkImage.Width;
        int intHeight = WatermarkImage.Height;

        int Alpha;
        int Red;
        int Blue;
        int Green;
        Color tempColor;
        Color matchColor;
        float Strength;

        // The mark is drawn onto this fully transparent canvas of base size so its pixels can be
        // read back in base coordinates.
        Bitmap BlurImage = new Bitmap(TempImage.Width, TempImage.Height);


        gDraw = System.Drawing.Graphics.FromImage(BlurImage);

        switch (Location)
        {
            case wWatermarkLocation.TopLeft:
                {
                    intXStart = 0;
                    intYStart = 0;
                    break;
                }

            case wWatermarkLocation.TopCenter:
                {
                    // Centres the mark. For example, a base 400 wide with a mark 100 wide starts
                    // at 150.
                    intXStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Width / 2d - intWidth / 2d)), 0);
                    intYStart = 0;
                    break;
                }

            case wWatermarkLocation.TopRight:
                {
                    intXStart = Math.Max(TempImage.Width - intWidth, 0);
                    intYStart = 0;
                    break;
                }

            case wWatermarkLocation.MiddleLeft:
                {
                    intXStart = 0;
                    intYStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Height / 2d - intHeight / 2d)), 0);
                    break;
                }

            case wWatermarkLocation.MiddleCenter:
                {
                    intXStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Width / 2d - intWidth / 2d)), 0);
                    intYStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Height / 2d - intHeight / 2d)), 0);
                    break;
                }

            case wWatermarkLocation.MiddleRight:
                {
                    intXStart = Math.Max(TempImage.Width - intWidth, 0);
                    intYStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Height / 2d - intHeight / 2d)), 0);
                    break;
                }

            case wWatermarkLocation.BottomLeft:
                {
                    intXStart = 0;
                    intYStart = Math.Max(TempImage.Height - intHeight, 0);
                    break;
                }

            case wWatermarkLocation.BottomCenter:
                {
                    intXStart = Math.Max(Convert.ToInt32(Math.Round(TempImage.Width / 2d - intWidth / 2d)), 0);
                    intYStart = Math.Max(TempImage.Height - intHeight, 0);
                    break;
                }

            case wWatermarkLocation.BottomRight:
                {
                    intXStart = Math.Max(TempImage.Width - intWidth, 0);
                    intYStart = Math.Max(TempImage.Height - intHeight, 0);
                    break;
                }
        }

        // Shifts the mark one pixel up and left unless it is already at an edge. For BottomRight
        // with a 400×300 base and a 100×20 mark, the start moves from (300,280) to (299,279).
        intXStart = Math.Max(intXStart - 1, 0);
        intYStart = Math.Max(intYStart - 1, 0);

        gDraw.DrawImage(WatermarkImage, intXStart, intYStart);

        // The size check keeps start + width − 1 at most base width − 1, so the loops stay inside
        // both bitmaps.
        for (int intCounterWidth = intXStart; intCounterWidth <= intXStart + intWidth - 1; intCounterWidth++)
        {
            for (int intCounterHeight = intYStart; intCounterHeight <= intYStart + intHeight - 1; intCounterHeight++)
            {
                matchColor = BlurImage.GetPixel(intCounterWidth, intCounterHeight);

                // Only pixels where the mark drew anything are changed. How opaque the mark pixel
                // is matters only through this test.
                if (matchColor.A > 0)
                {
                    tempColor = TempImage.GetPixel(intCounterWidth, intCounterHeight);
                    Alpha = tempColor.A;
                    // The scale runs from 0.75 under a black mark pixel to 1 under a white one.
                    // For example, a base red of 200 under black text becomes 150, and the base
                    // alpha is kept.
                    Strength = 1f - ((1f - matchColor.GetBrightness()) * 0.25f);
                    Red = tempColor.R;
                    Blue = tempColor.B;
                    Green = tempColor.G;
                    Red = Convert.ToInt32(Math.Round(Red * Strength));
                    Green = Convert.ToInt32(Math.Round(Green * Strength));
                    Blue = Convert.ToInt32(Math.Round(Blue * Strength));
                    tempColor = Color.FromArgb(Alpha, Red, Green, Blue);
                    TempImage.SetPixel(intCounterWidth, intCounterHeight, tempColor);
                }
            }
        }

        WatermarkImage = null;
        OriginalImage = null;
        gDraw.Dispose();
        BlurImage.Dispose();

        return TempImage;
    }


    /// <summary>
    /// Snapshots UndoImage, then dispatches on WatermarkType. Even when the text path returns null
    /// for empty text, UndoImage has already been replaced.
    /// </summary>
    public Bitmap ExecuteWatermarking()
    {
        UndoImage = CurrentImage.Clone() as Image;
        if (WatermarkType == wWatermarkType.TextWatermark)
        {
            return ExecuteTextWatermark(WatermarkText, WatermarkFont, WatermarkLocation);
        }
        else if (WatermarkType == wWatermarkType.ImageWatermark)
        {
            return ExecuteImageWatermark(WatermarkImage, WatermarkLocation);
        }
        else
        {
            // Reached only for values outside the two named watermark types.
            return new Bitmap(1, 1);
        }
    }
#endregion
}
}
