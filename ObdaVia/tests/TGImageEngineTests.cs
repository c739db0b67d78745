/*
 * Checks TGImageEngine on small bitmaps. Each effect replaces CurrentImage, keeps the picture as
 * it was in UndoImage, and raises its completion event only on success. Pixels are compared with a
 * tolerance of 2 per channel. The tests also cover zooming, SetImage's choice of zoom for a
 * container, and text and image watermarks. On failure they check what the engine returns: the
 * undo copy, null or an exception.
 */
using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using Xunit;

namespace ObdaVia.Tests {
	public class TGImageEngineTests {
		static Bitmap Filled(int width, int height, Color color) {
			Bitmap bitmap = new Bitmap(width, height, PixelFormat.Format32bppArgb);
			using (Graphics g = Graphics.FromImage(bitmap)) {
				g.Clear(color);
			}
			return bitmap;
		}

		static TGImageEngine EngineWith(Image image) {
			return new TGImageEngine { CurrentImage = image };
		}

		static void AssertNear(Color expected, Color actual) {
			// Allows for rounding in colour-matrix arithmetic, by up to 2 either way per channel.
			Assert.InRange(actual.R, expected.R - 2, expected.R + 2);
			Assert.InRange(actual.G, expected.G - 2, expected.G + 2);
			Assert.InRange(actual.B, expected.B - 2, expected.B + 2);
		}

		/// <summary>
		/// For the source (200, 100, 0), Negative subtracts each channel from 255, which gives 55,
		/// 155 and 255.
		/// </summary>
		[Theory]
		[InlineData(ImageMode.GrayScale, 118, 118, 118)]
		[InlineData(ImageMode.Negative, 55, 155, 255)]
		[InlineData(ImageMode.Sepia, 155, 138, 108)]
		public void EachModeChangesThePixelsAndKeepsTheUndoCopy(ImageMode mode, int r, int g, int b) {
			Color original = Color.FromArgb(200, 100, 0);
			TGImageEngine engine = EngineWith(Filled(4, 4, original));
			int completed = 0;
			engine.EffectComplete += () => completed++;
			// The returned image and the new CurrentImage must both show the effect, while
			// UndoImage keeps the original pixels.
			Bitmap shown = (Bitmap)engine.EffectImage(mode);
			AssertNear(Color.FromArgb(r, g, b), ((Bitmap)engine.CurrentImage).GetPixel(1, 1));
			AssertNear(Color.FromArgb(r, g, b), shown.GetPixel(1, 1));
			AssertNear(original, ((Bitmap)engine.UndoImage).GetPixel(1, 1));
			Assert.Equal(1, completed);
		}

		[Fact]
		public void ColorMatrixEffectBrightens() {
			TGImageEngine engine = EngineWith(Filled(4, 4, Color.FromArgb(200, 100, 50)));
			bool completed = false;
			engine.EffectComplete += () => completed = true;
			engine.EffectImage(engine.BrightnessColorMatrix(7));
			// Each channel is raised by 102 and clipped at 255: 200 becomes 255, 100 becomes 202
			// and 50 becomes 152.
			AssertNear(Color.FromArgb(255, 202, 152), ((Bitmap)engine.CurrentImage).GetPixel(0, 0));
			Assert.True(completed);
		}

		[Fact]
		public void AnEffectThatCannotDrawGivesBackTheUndoCopy() {
			// Graphics cannot draw on an 8-bit indexed bitmap, so both kinds of effect fail. They
			// hand back the undo copy and raise no EffectComplete.
			TGImageEngine engine = EngineWith(new Bitmap(4, 4, PixelFormat.Format8bppIndexed));
			bool completed = false;
			engine.EffectComplete += () => completed = true;
			Image shown = engine.EffectImage(ImageMode.Sepia);
			Assert.Same(engine.UndoImage, shown);
			shown = engine.EffectImage(engine.GrayscaleColorMatrix());
			Assert.Same(engine.UndoImage, shown);
			Assert.False(completed);
			// A mode outside the enum yields null.
			Assert.Null(engine.EffectImage((ImageMode)99));
		}

		[Fact]
		public void ZoomScalesACopyByTheFactor() {
			TGImageEngine engine = EngineWith(Filled(40, 20, Color.Red));
			// Zoom sets the factor to 1.5, so 40×20 becomes 60×30. ZoomIn adds 0.5 to make 2.0
			// (80×40), and ZoomOut subtracts 1.5 to make 0.5 (20×10). CurrentImage keeps its 40×20
			// size throughout.
			Assert.Equal(new Size(60, 30), engine.Zoom(1.5).Size);
			Assert.Equal(1.5, engine.ZoomFactor);
			Assert.Equal(new Size(80, 40), engine.ZoomIn(0.5).Size);
			Assert.Equal(new Size(20, 10), engine.ZoomOut(1.5).Size);
			Assert.Equal(0.5, engine.ZoomFactor);
			Assert.Equal(new Size(40, 20), engine.CurrentImage.Size);
			// Lowering the factor from 0.5 by 0.5 would ask for a zero-sized bitmap, which throws.
			Assert.ThrowsAny<ArgumentException>(() => engine.ZoomOut(0.5));
		}

		/// <summary>
		/// In every case the expected zoom is the largest of 0.25, 0.5, 1, 1.5 and 2 at which the
		/// image fits the container; for example, 300×100 in 500×250 fits at 1.5 (450×150) but not
		/// at 2 (600 wide).
		/// </summary>
		[Theory]
		[InlineData(1000, 600, 400, 400, 0.25)]
		[InlineData(800, 300, 500, 500, 0.5)]
		[InlineData(100, 100, 400, 400, 2)]
		[InlineData(300, 300, 400, 400, 1)]
		[InlineData(200, 100, 200, 100, 1)]
		[InlineData(300, 100, 500, 250, 1.5)]
		[InlineData(300, 200, 350, 500, 1)]
		public void SetImagePicksAZoomForTheContainer(int width, int height, int containerWidth, int containerHeight, double zoom) {
			TGImageEngine engine = EngineWith(Filled(width, height, Color.Red));
			Image shown = engine.SetImage(new Size(containerWidth, containerHeight));
			Assert.Equal(zoom, engine.ZoomFactor);
			// The shown size is width and height times the zoom, truncated to whole pixels.
			Assert.Equal(new Size((int)(width * zoom), (int)(height * zoom)), shown.Size);
		}

		[Fact]
		public void TextWatermarkDarkensThePictureAtItsLocation() {
			TGImageEngine engine = EngineWith(Filled(200, 100, Color.White));
			engine.WatermarkText = "Hello";
			engine.WatermarkFont = new Font(FontFamily.GenericSansSerif, 14f);
			engine.WatermarkLocation = TGImageEngine.wWatermarkLocation.BottomRight;
			bool completed = false;
			engine.WatermarkCompleted += () => completed = true;
			Bitmap shown = engine.ExecuteWatermarking();
			Assert.True(completed);
			Assert.Equal(new Size(200, 100), shown.Size);
			Bitmap marked = (Bitmap)engine.CurrentImage;
			int darkLeft = 0, darkRight = 0;
			for (int x = 0; x < 200; x++) {
				for (int y = 0; y < 100; y++) {
					// A darkened white pixel reads 191 in red. Every such pixel must lie in the
					// bottom-right quarter (x ≥ 100 and y ≥ 50), and more than 20 of them are
					// required.
					if (marked.GetPixel(x, y).R == 191) {
						if (x < 100 || y < 50) darkLeft++; else darkRight++;
					}
				}
			}
			Assert.Equal(0, darkLeft);
			Assert.True(darkRight > 20);
			// The undo copy is taken before the text is drawn, so it stays white inside the marked
			// corner.
			Assert.Equal(Color.White.ToArgb(), ((Bitmap)engine.UndoImage).GetPixel(190, 90).ToArgb());
		}

		[Fact]
		public void EmptyTextGivesNullAndLeavesThePicture() {
			Bitmap picture = Filled(20, 20, Color.White);
			TGImageEngine engine = EngineWith(picture);
			engine.WatermarkText = "";
			bool completed = false;
			engine.WatermarkCompleted += () => completed = true;
			// Empty text returns null, leaves the very same picture in place, and raises no event.
			Assert.Null(engine.ExecuteWatermarking());
			Assert.Same(picture, engine.CurrentImage);
			Assert.False(completed);
		}

		[Fact]
		public void ImageWatermarkDarkensItsCorner() {
			// A unique temp file holds the watermark image and is deleted in the finally block.
			string file = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".png");
			Filled(10, 10, Color.Black).Save(file, ImageFormat.Png);
			try {
				TGImageEngine engine = EngineWith(Filled(40, 40, Color.White));
				engine.WatermarkType = TGImageEngine.wWatermarkType.ImageWatermark;
				engine.WatermarkImage = file;
				engine.WatermarkLocation = TGImageEngine.wWatermarkLocation.TopLeft;
				engine.ExecuteWatermarking();
				Bitmap marked = (Bitmap)engine.CurrentImage;
				// The 10×10 black mark at the top left darkens pixel (9, 9) to 191 and leaves (10,
				// 10), just outside it, white.
				Assert.Equal(Color.FromArgb(191, 191, 191).ToArgb(), marked.GetPixel(9, 9).ToArgb());
				Assert.Equal(Color.White.ToArgb(), marked.GetPixel(10, 10).ToArgb());

				engine.WatermarkImage = null;
				// With no watermark image set, nothing is drawn and null comes back.
				Assert.Null(engine.ExecuteWatermarking());
				engine.CurrentImage = Filled(5, 5, Color.White);
				engine.WatermarkImage = file;
				// A 10×10 mark on a 5×5 picture must throw exactly Exception, since Assert.Throws
				// does not accept derived types.
				Assert.Throws<Exception>(() => engine.ExecuteWatermarking());
			} finally {
				File.Delete(file);
			}
		}
	}
}
