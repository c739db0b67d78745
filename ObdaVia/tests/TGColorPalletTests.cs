/*
 * Checks TGColorPallet: a click on a swatch selects it and raises ColorSelected, a click between
 * swatches changes nothing, color_in_pallet looks up colours, and the control keeps a fixed size.
 */
using System.Drawing;
using System.Windows.Forms;
using Xunit;

namespace ObdaVia.Tests {
	public class TGColorPalletTests {
		/// <summary>
		/// Subclassed only to reach the protected OnMouseDown.
		/// </summary>
		class ClickedPallet : TGColorPallet {
			public void ClickAt(int x, int y) {
				OnMouseDown(new MouseEventArgs(MouseButtons.Left, 1, x, y, 0));
			}
		}

		[Fact]
		public void ClickOnASwatchSelectsItAndRaisesColorSelected() {
			ClickedPallet pallet = new ClickedPallet();
			int raised = 0;
			pallet.ColorSelected += () => raised++;
			// Row 8, column 3 is #3366CC at index 87.
			pallet.ClickAt(2 * 24 + 2 + 5, 7 * 16 + 2 + 5);
			Assert.Equal(1, raised);
			Assert.Equal(87, pallet.SelectedNumber);
			Assert.Equal("#3366CC", pallet.SelectedName);
			Assert.Equal(Color.FromArgb(0x33, 0x66, 0xCC).ToArgb(), pallet.SelectedColor.ToArgb());
			// The gap between two columns selects nothing.
			pallet.ClickAt(24, 7 * 16 + 2 + 5);
			Assert.Equal(1, raised);
			Assert.Equal(87, pallet.SelectedNumber);
		}

		[Fact]
		public void ColorInPalletFindsSwatchesOnly() {
			TGColorPallet pallet = new TGColorPallet();
			Assert.Equal(87, pallet.color_in_pallet(Color.FromArgb(0x33, 0x66, 0xCC)));
			Assert.Equal(1, pallet.color_in_pallet(ColorTranslator.FromHtml("#FF00FF")));
			// A colour absent from the pallet gives 0; so does a pallet colour with alpha 128, so
			// alpha takes part in the match.
			Assert.Equal(0, pallet.color_in_pallet(Color.FromArgb(1, 2, 3)));
			Assert.Equal(0, pallet.color_in_pallet(Color.FromArgb(128, 0x33, 0x66, 0xCC)));
		}

		[Fact]
		public void SizeStaysPinned() {
			TGColorPallet pallet = new TGColorPallet();
			pallet.Size = new Size(100, 50);
			// The requested 100×50 is ignored and the pallet stays 290×290.
			Assert.Equal(new Size(290, 290), pallet.Size);
		}
	}
}
