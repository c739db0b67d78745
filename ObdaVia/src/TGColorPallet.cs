/*
 * Shows the 216 web-safe colours as an 18-row by 12-column grid of swatches on a fixed 290 by 290
 * panel, and lets a click pick one. The constructor fills palletcolors once through LoadPallet.
 * OnPaint and the mouse handler both work out each swatch's rectangle from its stored column and
 * row, so the drawn grid and the hit areas line up. A click stores the index in iSelected and the
 * colour in clColor, asks for a repaint that outlines the chosen swatch, and raises ColorSelected,
 * whose handlers then read the Selected properties.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.ComponentModel;

namespace ObdaVia
{
    [ToolboxBitmap(typeof(TGFadeEngine), "Pallet.png")]
    [DefaultEvent("ColorSelected")]
    public class TGColorPallet : Panel
    {
        private Graphics cg;
        private Pen pen;
        private Pen pen2;
        /// <summary>
        /// One swatch: its "#RRGGBB" text, the parsed colour, and its 1-based column (TG_x) and row
        /// (TG_y) in the grid.
        /// </summary>
        public struct TGColor
        {
            public string TG_name;
            public Color TG_color;
            public int TG_x;
            public int TG_y;
        }

        /// <summary>
        /// Handlers get no arguments; they read SelectedColor, SelectedName or SelectedNumber
        /// instead.
        /// </summary>
        public delegate void ColorSelectedEventHandler();
        private ColorSelectedEventHandler ColorSelectedEvent;
        public event ColorSelectedEventHandler ColorSelected
        {
            add { ColorSelectedEvent += value; }
            remove { ColorSelectedEvent -= value; }
        }
        /// <summary>
        /// Scratch strings that LoadPallet rebuilds for every swatch; nothing else reads them.
        /// </summary>
        private string RGB;
        private string R;
        private string G;
        private string B;
        /// <summary>
        /// Index 0 stays an empty default entry; swatches live at 1 through 216, and
        /// color_in_pallet uses 0 to mean not found.
        /// </summary>
        public TGColor[] palletcolors;
        /// <summary>
        /// Starts at 0, which matches no swatch, so nothing is outlined until a click or
        /// SelectedNumber sets it.
        /// </summary>
        private int iSelected;
        private Color clColor;
        
        public TGColorPallet()
        {
            MouseDown +=new MouseEventHandler(pallet_MouseDown);
            palletcolors = new TGColor[217];
            // Double buffering together with user painting keeps OnPaint's full redraw from
            // flickering.
            SetStyle(ControlStyles.OptimizedDoubleBuffer, true);
            SetStyle(ControlStyles.AllPaintingInWmPaint, true);
            SetStyle(ControlStyles.UserPaint, true);
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            Width = 290;
            Height = 290;
            LoadPallet();
            cg = CreateGraphics();
            Refresh();
        }

        private void LoadPallet()
        {
            // Each channel steps through FF, CC, 99, 66, 33 and 00. Red falls over rows 1-6, rises
            // over 7-12 and falls again over 13-18. Green rises across columns 1-6 and falls
            // across 7-12. Blue is fixed by the six-row block and the column half. Together this
            // makes all 216 combinations appear exactly once; row 1, column 1 gives "#FF00FF" at
            // index 1.
            for (int i = 1; i <= 18; i++)
            {
                for (int j = 1; j <= 12; j++)
                {
                    switch (i)
                    {
                        case 1: case 12: case 13:
                            R = "FF";
                            break;
                        case 2: case 11: case 14:
                            R = "CC";
                            break;
                        case 3: case 10: case 15:
                            R = "99";
                            break;
                        case 4: case 9: case 16:
                            R = "66";
                            break;
                        case 5: case 8: case 17:
                            R = "33";
                            break;
                        case 6: case 7: case 18:
                            R = "00";
                            break;
                    }
                    switch (j)
                    {
                        case 6: case 7:
                            G = "FF";
                            break;
                        case 5: case 8:
                            G = "CC";
                            break;
                        case 4: case 9:
                            G = "99";
                            break;
                        case 3: case 10:
                            G = "66";
                            break;
                        case 2: case 11:
                            G = "33";
                            break;
                        case 1: case 12:
                            G = "00";
                            break;
                    }
                    if (j <= 6)
                    {
                        switch (i)
                        {
                            case 1: case 2: case 3: case 4: case 5: case 6:
                                B = "FF";
                                break;
                            case 7: case 8: case 9: case 10: case 11: case 12:
                                B = "CC";
                                break;
                            case 13: case 14: case 15: case 16: case 17: case 18:
                                B = "99";
                                break;
                        }
                    }
                    else
                    {
                        switch (i)
                        {
                            case 1: case 2: case 3: case 4: case 5: case 6:
                                B = "66";
                                break;
                            case 7: case 8: case 9: case 10: case 11: case 12:
                                B = "33";
                                break;
                            case 13: case 14: case 15: case 16: case 17: case 18:
                                B = "00";
                                break;
                        }
                    }
                    RGB = "#" + R + G + B;
                    // Rows fill 12 slots each: row 18, column 12 gives 17*12+12 = 216, the last
                    // slot.
                    palletcolors[(i - 1) * 12 + j].TG_name = RGB;                    
                    palletcolors[(i - 1) * 12 + j].TG_color = ColorTranslator.FromHtml(RGB);
                    palletcolors[(i - 1) * 12 + j].TG_x = j;
                    palletcolors[(i - 1) * 12 + j].TG_y = i;
                }
            }
        }

        /// <summary>
        /// Linear search by ARGB value, alpha included; FromHtml colours are opaque, so a colour
        /// with any other alpha returns 0.
        /// </summary>
        public int color_in_pallet(Color e) {
            for (int i = 1; i < 217; i++) {
                if (palletcolors[i].TG_color.ToArgb() == e.ToArgb()) {
                    return i;
                }
            }
            return 0;
        }

        protected override void OnResize(EventArgs e)
        {
            // Pins the control at 290 by 290: 12 columns of 24 pixels and 18 rows of 16, plus the
            // 2-pixel margin. Any size set elsewhere is overridden.
            Width = 290;
            Height = 290;
            base.OnResize(e);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic;
            e.Graphics.CompositingQuality = CompositingQuality.HighQuality;
            e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality;
            e.Graphics.SmoothingMode = SmoothingMode.HighQuality;
            // Draws into an off-screen bitmap, then copies it to the screen in one step.
            Bitmap bitmap = new Bitmap(Width, Height);
            Graphics g = Graphics.FromImage(bitmap);
            g.SmoothingMode = SmoothingMode.AntiAlias;
            for (int i = 1; i <= 216; i++)
            {
                // Swatch i sits at ((column-1)*24+2, (row-1)*16+2) and is 20 by 12 pixels, leaving
                // 4-pixel gaps between swatches.
                using (SolidBrush brush = new SolidBrush(palletcolors[i].TG_color))
                    g.FillRectangle(brush,
                    (palletcolors[i].TG_x - 1) * 24 + 2,
                    (palletcolors[i].TG_y - 1) * 16 + 2,
                    20,
                    12);
                // The selected swatch gets a 2-pixel black border with a 1-pixel white inner line;
                // every other swatch gets a gray 1-pixel border.
                if (i == iSelected)
                {
                    pen = new Pen(Color.Black, 2);
                    pen2 = new Pen(Color.White, 1);
                }
                else
                {
                    pen = new Pen(Color.Gray, 1);
                    pen2 = new Pen(Color.Gray, 1);
                }
                g.DrawRectangle(pen, 
                    (palletcolors[i].TG_x - 1) * 24 + 2,
                    (palletcolors[i].TG_y - 1) * 16 + 2,
                    20,
                    12);
                g.DrawRectangle(pen2,
                    (palletcolors[i].TG_x - 1) * 24 + 2,
                    (palletcolors[i].TG_y - 1) * 16 + 2,
                    19,
                    11);
                pen.Dispose();
                pen2.Dispose();
            }            
            g.Dispose();
            e.Graphics.DrawImage(bitmap, 0, 0);
            bitmap.Dispose();
        }

        [Browsable(false)]
        public string SelectedName
        {
            get
            {
                // Returns null while iSelected is 0. It throws IndexOutOfRangeException if
                // SelectedNumber was set outside 0 to 216.
                return palletcolors[iSelected].TG_name;
            }
        }

        public int SelectedNumber
        {
            get
            {
                return iSelected;
            }
            set
            {
                // Only moves the outline; clColor is not changed here, so SelectedColor keeps its
                // last clicked value.
                iSelected = value;                
                Invalidate();
            }
        }

        [Browsable(false)]
        public Color SelectedColor
        {
            get
            {
                // Assigned only in pallet_MouseDown; before any click it is the default empty
                // Color.
                return clColor;
            }
        }

        private void pallet_MouseDown(object sender, MouseEventArgs e)
        {
            // Hit areas do not overlap, so at most one swatch matches. A press at (50, 20) falls
            // in column 3 (x 50 to 70) and row 2 (y 18 to 33), giving index (2-1)*12+3 = 15.
            // Presses in the 3-pixel gaps between columns select nothing and raise no event. Any
            // mouse button counts.
            for (int i = 1; i <= 216; i++)
            {
                // The hit area is 21 wide and 16 tall, so it also covers the 4-pixel gap under each
                // 12-pixel swatch and ends where the next row's begins.
                if ((palletcolors[i].TG_x - 1) * 24 + 2 <= e.X &
                (palletcolors[i].TG_x - 1) * 24 + 2 + 20 >= e.X &
                (palletcolors[i].TG_y - 1) * 16 + 2 <= e.Y &
                (palletcolors[i].TG_y - 1) * 16 + 2 + 16 > e.Y)
                {
                    iSelected = i;
                    clColor = ColorTranslator.FromHtml(palletcolors[iSelected].TG_name);
                    Invalidate();
                    // Raised after iSelected and clColor are updated, so handlers read the new
                    // selection.
                    if (ColorSelectedEvent != null)
                        ColorSelectedEvent();
                }
            }
        }
        
    }
}
